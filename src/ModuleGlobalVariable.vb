' Declares program-wide values as module members, so every part of the program reads and writes
' the same single copy. Most are plain numeric results or counters; others hold strings and
' DataTables. Nothing here assigns them after initialization, so any order of use depends on the
' callers that fill them.
Imports System.Data.SqlClient

Module ModuleGlobalVariable
    Public UID As String

#Region " Global Variable Declarations "
    Public ADM As Integer
    Public uids, Constr As String
    Public aX As Integer
    Public ax1 As Integer
    Public ax2 As Integer
    Public ax3 As Integer
    Public ax4 As Integer
    Public ax5 As Integer
    Public ax6 As Integer
    Public aY As Integer
    Public ay1 As Integer
    Public ay2 As Integer
    Public ay3 As Integer
    ''' <summary>
    ''' These counters start at zero explicitly; an Integer without an initializer would get the
    ''' same default.
    ''' </summary>
    Public pix As Integer = 0
    Public nol As Integer = 0
    Public aln As Integer = 0
    Public acstq As Integer = 0
    Public rnow As Integer = 0
    Public colnw As Integer = 0
    ''' <summary>
    ''' A single As clause after a comma list gives every name in the list that type, so all ten
    ''' here are Double.
    ''' </summary>
    Public tpt, alb, glb, agr, tcl, trg, hdl, ldl, vldl, tcr As Double
    Public STO, STH, SPAH, SPBH As String
    Public hr1, hr2, hrav As Double
    Public NRML As Double
    Public GC, FC As Double
    Public PC As String
    Public NRM, LPstv, Pstv As Double
    Public Mthd As String
    Public NRM1, LPstv1, Pstv1 As Double
    Public Mthd1 As String
    Public Pstv2 As Double
    Public Mthd2 As String
    Public fltFor As String

    'haematology variabali mate 
    Public TLC, NEU, LYM, MON, EOS, BAS, NEUABS, LYMABS, MONABS, EOSABS, BASABS As Double
    Public DLCS, TPCS, LIPIDS, WIDALS, ESRS, GLHS, LGAS, LGGS, LGMS As Double
    Public rm As String = ""
    Public agee As String = ""
    Public wd As String = ""

    Public SFES, URES, CSFES, CLTRSN, CLTRSN1, CLTRSN2, CLTRSN3, CLTRSN4, CLTRSN5, CLTRSN6, CLTRSN7, CLTRSN8, CLTRSN9, CLTRSNA, CLTRSNB, CLTRSNC As Double
    ''' <summary>
    ''' With no initializer each DataTable starts as Nothing, so a reader must check for that before
    ''' use.
    ''' </summary>
    Public dture, DSTRE, dsfe, dbmw, dcsfe, dafe, dpfe, dptt, dcbc, dcltrn, dcltrn1, dcltrn2, dcltrn3, dcltrn4, dcltrn5 As DataTable
    Public dcltrn6, dcltrn7, dcltrn8, dcltrn9, dcltrnA, dcltrnB, dcltrnC, dtclt, dbil As DataTable
    Public FLDS, PFES, AFES, BMW, SRES, repid, repyear, DFYear As Double
    Public PTTS, CBCS As Double
    Public iure, ISTR, isfe, ibmw, icsfe, iafe, ipfe, iptt, icbc As Integer
    Public icltrn, icltrn1, icltrn2, icltrn3, icltrn4, icltrn5 As Integer
    Public icltrn6, icltrn7, icltrn8, icltrn9, icltrnA, icltrnB, icltrnC As Integer
    Public CLTSTR As String = ""
    Public btotal, bdir, bidr, BILRS, ibil As Double
    Public t3, t4, tsh, T34S As Double
    Public abo As String = "", rht As String = ""
    Public BGS As Double
    Public TLC1, NEU1, LYM1, MON1, EOS1, BAS1, NEUABS1, LYMABS1, MONABS1, EOSABS1, BASABS1 As Double

    ''' <summary>
    ''' Assigning the number 0 to a String converts it to the text 0, so these start as that text
    ''' rather than empty.
    ''' </summary>
    Public RBC As String = 0
    Public PLTC As String = 0
    Public HBG As String = 0
    Public HTC As String = 0
    Public MCV As String = 0
    Public MCH As String = 0
    Public MHC As String = 0
    Public RSD As String = 0
    Public RCV As String = 0
    ''' <summary>
    ''' These Double results start at zero, so an unfilled value reads as 0 rather than failing.
    ''' </summary>
    Public SBT As Double = 0.0
    Public SBD As Double = 0.0
    Public SBI As Double = 0.0
    Public SGP As Double = 0.0
    Public SGO As Double = 0.0
    Public APS As Double = 0.0
    Public SPT As Double = 0.0
    Public SAB As Double = 0.0
    Public SGB As Double = 0.0
    Public AGO As Double = 0.0
    Public GGT As Double = 0.0
    Public LFTS As Integer = 0

#End Region

End Module
