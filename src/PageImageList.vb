' Declares an image list type and a set of zoom choices.
Imports System.Drawing
Class PageImageList
    Inherits List(Of Image)
End Class

Friend Enum ZoomMode
    ActualSize
    FullPage
    PageWidth
    TwoPages

    Custom
End Enum
