''' <summary>
''' Help window whose right-hand panel shows guidance for the topic picked in the tree on the left.
''' Each topic's text is built in code by one of the small helpers below, and a topic is found by
''' its node text.
''' </summary>
Public Class FRMHELP

    ''' <summary>
    ''' Runs whenever the selection changes, by mouse or by keyboard. This includes moving through
    ''' the tree with the arrow keys, which raises no mouse event.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' The designer leaves rtb1 editable, so the panel is locked here on every selection. Until
        ' the first topic is chosen, the box can still be typed into.
        rtb1.ReadOnly = True
        ' Matching is by the node's Text, not its Name, and String.Equals here is ordinal and
        ' case-sensitive. Renaming a node in the designer, even changing its case, sends it to the
        ' last branch instead. The parent "Login" node and its child "Login" node share the same
        ' text, so both always show the same page.
        If e.Node.Text.Equals("Login") Then
            ' Branches are tried top to bottom, and the first equal text wins. Every literal in
            ' this chain is different, so each label reaches at most one helper. The order of the
            ' branches only changes how many comparisons run before a match.
            LoginTopic()
        ElseIf e.Node.Text.Equals("User Creation") Then
            ' The texts must match the tree labels character for character, spaces included. A
            ' node captioned "User  Creation", with two spaces, would fall through to OtherTopic.
            UserCreationTopic()
        ElseIf e.Node.Text.Equals("Change Password") Then
            ChangePasswordTopic()
        ElseIf e.Node.Text.Equals("Main Windows") Then
            ' The label is "Main Windows" in the plural. A node captioned "Main Window" would not
            ' match here and would show the OtherTopic page instead of MainWindowsTopic.
            MainWindowsTopic()
        ElseIf e.Node.Text.Equals("Shortcuts") Then
            ' Shortcuts, Interface and Main Windows each call a different helper, but all three
            ' pages contain the same block of shortcut lines, so their text overlaps.
            ShortcutsTopic()
        ElseIf e.Node.Text.Equals("Interface") Then
            InterfaceTopic()
        ElseIf e.Node.Text.Equals("Masters") Then
            ' From this branch to the end of the chain, every helper writes the same two
            ' paragraphs. These nodes therefore show identical pages even though each has its own
            ' helper.
            MastersTopic()
        ElseIf e.Node.Text.Equals("Test Master") Then
            TestMasterTopic()
        ElseIf e.Node.Text.Equals("Field Master") Then
            FieldMasterTopic()
        ElseIf e.Node.Text.Equals("Test Entry") Then
            TestEntryTopic()
        ElseIf e.Node.Text.Equals("Test Report") Then
            TestReportTopic()
        ElseIf e.Node.Text.Equals("Main Entry") Then
            MainEntryTopic()
        ElseIf e.Node.Text.Equals("Linked Entry") Then
            LinkedEntryTopic()
        ElseIf e.Node.Text.Equals("Records") Then
            RecordsTopic()
        ElseIf e.Node.Text.Equals("Record of Reports") Then
            RecordOfReportsTopic()
        ElseIf e.Node.Text.Equals("Test Counter") Then
            TestCounterTopic()
        ElseIf e.Node.Text.Equals("Tests") Then
            TestsTopic()
        ElseIf e.Node.Text.Equals("Examinations") Then
            ExaminationsTopic()
        ElseIf e.Node.Text.Equals("Asiatic Fluid") Then
            ' The helper's name and the node text are spelled differently. Only the literal takes
            ' part in matching, so this string and the tree label must be edited together, while
            ' the helper can be renamed freely.
            AsciticFluidTopic()
        ElseIf e.Node.Text.Equals("Plural Fluid") Then
            PleuralFluidTopic()
        ElseIf e.Node.Text.Equals("Cerebro Spinal Fluid") Then
            CerebroSpinalFluidTopic()
        ElseIf e.Node.Text.Equals("Seminal Fluid") Then
            SeminalFluidTopic()
        ElseIf e.Node.Text.Equals("Urine") Then
            UrineTopic()
        ElseIf e.Node.Text.Equals("Stool") Then
            StoolTopic()
        ElseIf e.Node.Text.Equals("Bone Marrow") Then
            BoneMarrowTopic()
        ElseIf e.Node.Text.Equals("Cultures") Then
            CulturesTopic()
        ElseIf e.Node.Text.Equals("Entry") Then
            EntryTopic()
        ElseIf e.Node.Text.Equals("Changing Chemical") Then
            ChangingChemicalTopic()
        ElseIf e.Node.Text.Equals("Blood Grouping") Then
            BloodGroupingTopic()
        ElseIf e.Node.Text.Equals("Bilirubin") Then
            BilirubinTopic()
        ElseIf e.Node.Text.Equals("Complete Blood Count (CBC)") Then
            ' The parentheses and the space before them are part of the text. A node captioned
            ' "Complete Blood Count(CBC)" would not reach CompleteBloodCountTopic.
            CompleteBloodCountTopic()
        ElseIf e.Node.Text.Equals("ESR") Then
            EsrTopic()
        ElseIf e.Node.Text.Equals("Lever Function Test (LFT)") Then
            LiverFunctionTestTopic()
        ElseIf e.Node.Text.Equals("Lipid Profile") Then
            LipidProfileTopic()
        ElseIf e.Node.Text.Equals("Prothombine Time") Then
            ProthrombinTimeTopic()
        ElseIf e.Node.Text.Equals("T3,T4,TSH") Then
            ' There are no spaces after the commas. A label written "T3, T4, TSH" fails this
            ' comparison and lands in the Else branch.
            T3T4TshTopic()
        ElseIf e.Node.Text.Equals("Total Protein Count") Then
            TotalProteinCountTopic()
        ElseIf e.Node.Text.Equals("Widal") Then
            WidalTopic()
        ElseIf e.Node.Text.Equals("Defferential Blood Count (DLC)") Then
            DifferentialCountTopic()
        ElseIf e.Node.Text.Equals("Chooshing Fields") Then
            ChoosingFieldsTopic()
        Else
            ' Reached by any node whose text is not listed above. A new tree node therefore shows
            ' the text from OtherTopic until a branch is added for it in both handlers.
            OtherTopic()
        End If
    End Sub

    ''' <summary>
    ''' Clicking the node that is already selected raises no AfterSelect, so this handler redraws
    ''' the page for that click. A click on a different node raises both events and draws the page
    ''' twice. Every helper begins with Clear, so the second pass leaves the same text as the first.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' Kept in step with the AfterSelect handler. The list of texts and helpers below must
        ' match the one above, or a topic would show different pages for mouse and keyboard
        ' selection.
        rtb1.ReadOnly = True
        ' e.Node is the node under the mouse, which need not be TreeView1.SelectedNode, so the
        ' page drawn here follows the clicked node. e.Button is never checked, so a click with any
        ' mouse button draws the page for the node that was clicked.
        If e.Node.Text.Equals("Login") Then
            LoginTopic()
        ElseIf e.Node.Text.Equals("User Creation") Then
            UserCreationTopic()
        ElseIf e.Node.Text.Equals("Change Password") Then
            ChangePasswordTopic()
        ElseIf e.Node.Text.Equals("Main Windows") Then
            MainWindowsTopic()
        ElseIf e.Node.Text.Equals("Shortcuts") Then
            ShortcutsTopic()
        ElseIf e.Node.Text.Equals("Interface") Then
            InterfaceTopic()
        ElseIf e.Node.Text.Equals("Masters") Then
            MastersTopic()
        ElseIf e.Node.Text.Equals("Test Master") Then
            TestMasterTopic()
        ElseIf e.Node.Text.Equals("Field Master") Then
            FieldMasterTopic()
        ElseIf e.Node.Text.Equals("Test Entry") Then
            TestEntryTopic()
        ElseIf e.Node.Text.Equals("Test Report") Then
            TestReportTopic()
        ElseIf e.Node.Text.Equals("Main Entry") Then
            MainEntryTopic()
        ElseIf e.Node.Text.Equals("Linked Entry") Then
            LinkedEntryTopic()
        ElseIf e.Node.Text.Equals("Records") Then
            RecordsTopic()
        ElseIf e.Node.Text.Equals("Record of Reports") Then
            RecordOfReportsTopic()
        ElseIf e.Node.Text.Equals("Test Counter") Then
            TestCounterTopic()
        ElseIf e.Node.Text.Equals("Tests") Then
            TestsTopic()
        ElseIf e.Node.Text.Equals("Examinations") Then
            ExaminationsTopic()
        ElseIf e.Node.Text.Equals("Asiatic Fluid") Then
            ' The literal "Asiatic Fluid" leads to AsciticFluidTopic here exactly as it does in
            ' AfterSelect. The label text, not the helper name, is what ties the two handlers
            ' together.
            AsciticFluidTopic()
        ElseIf e.Node.Text.Equals("Plural Fluid") Then
            PleuralFluidTopic()
        ElseIf e.Node.Text.Equals("Cerebro Spinal Fluid") Then
            CerebroSpinalFluidTopic()
        ElseIf e.Node.Text.Equals("Seminal Fluid") Then
            SeminalFluidTopic()
        ElseIf e.Node.Text.Equals("Urine") Then
            UrineTopic()
        ElseIf e.Node.Text.Equals("Stool") Then
            StoolTopic()
        ElseIf e.Node.Text.Equals("Bone Marrow") Then
            BoneMarrowTopic()
        ElseIf e.Node.Text.Equals("Cultures") Then
            CulturesTopic()
        ElseIf e.Node.Text.Equals("Entry") Then
            EntryTopic()
        ElseIf e.Node.Text.Equals("Changing Chemical") Then
            ChangingChemicalTopic()
        ElseIf e.Node.Text.Equals("Blood Grouping") Then
            BloodGroupingTopic()
        ElseIf e.Node.Text.Equals("Bilirubin") Then
            BilirubinTopic()
        ElseIf e.Node.Text.Equals("Complete Blood Count (CBC)") Then
            CompleteBloodCountTopic()
        ElseIf e.Node.Text.Equals("ESR") Then
            EsrTopic()
        ElseIf e.Node.Text.Equals("Lever Function Test (LFT)") Then
            LiverFunctionTestTopic()
        ElseIf e.Node.Text.Equals("Lipid Profile") Then
            LipidProfileTopic()
        ElseIf e.Node.Text.Equals("Prothombine Time") Then
            ' As in the other handler, "Prothombine Time" is the text that reaches
            ' ProthrombinTimeTopic. A tree label spelled any other way shows the OtherTopic page.
            ProthrombinTimeTopic()
        ElseIf e.Node.Text.Equals("T3,T4,TSH") Then
            T3T4TshTopic()
        ElseIf e.Node.Text.Equals("Total Protein Count") Then
            TotalProteinCountTopic()
        ElseIf e.Node.Text.Equals("Widal") Then
            WidalTopic()
        ElseIf e.Node.Text.Equals("Defferential Blood Count (DLC)") Then
            DifferentialCountTopic()
        ElseIf e.Node.Text.Equals("Chooshing Fields") Then
            ChoosingFieldsTopic()
        Else
            ' With no match, both handlers fall back to OtherTopic, which also begins with Clear.
            ' A label missing from both lists still replaces the previous topic's text rather than
            ' leaving it on screen.
            OtherTopic()
        End If
    End Sub

    ''' <summary>
    ''' Nothing is shown on opening. The panel stays empty until a topic is selected.
    ''' </summary>
    Private Sub FRMHELP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Page for the "Login" topic, used by both nodes of that name.
    ''' </summary>
    Sub LoginTopic()
        ' Clear comes first in every helper, so selecting topics one after another replaces the
        ' panel's text rather than adding to it.
        rtb1.Clear()
        ' Each paragraph ends with vbCrLf, a carriage return and line feed. The lone CR
        ' LF on the next line adds the empty line between paragraphs.
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' Both operands of + are strings here, so + joins them. If a number were ever mixed into
        ' one of these lines, + under Option Strict Off could attempt numeric addition, whereas &
        ' always concatenates.
        rtb1.AppendText("After Loging in Successfully you will be redirected to the main interface of the software." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("This login also decides your permissions (basic version does not have this feature) like acoounts, registration, reporting, administration etc." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' The last paragraph also ends with vbCrLf, so the page's text finishes with a line break
        ' and no empty line after it.
        rtb1.AppendText("Don't Disclose your ID and Password to any one the responcibility of entries by your Login ID will be yours." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "User Creation".
    ''' </summary>
    Sub UserCreationTopic()
        ' Clear and AppendText still change the text even though the handler has just set
        ' ReadOnly. ReadOnly only stops the user from editing, and code can always rewrite the
        ' box.
        rtb1.Clear()
        ' Each paragraph is passed as one string with no line breaks inside it. Where it breaks
        ' across screen lines therefore depends on the panel's settings and width, not on this
        ' code.
        rtb1.AppendText("To Create new user Select the type of permissions you want to assign to a user (in Basic Version of Software only one type of user is defined) type their name and other details required." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Try to keep the Login id as it will resemble your name to find the entries done by you will be distingused easyly." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' This third paragraph ends the page. As with LoginTopic, the only line break after it is
        ' the vbCrLf on the same string.
        rtb1.AppendText("create an user very carefuly" + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "Change Password".
    ''' </summary>
    Sub ChangePasswordTopic()
        rtb1.Clear()
        ' The administrator and user rules are stated in the help text only. Nothing in this form
        ' enforces them.
        rtb1.AppendText("Administrator does not need to know the old password of a user to change the password. but users may only be able to change their own password.." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' Two paragraphs separated by one empty line make up the whole page.
        rtb1.AppendText("You should change your password regularly to avoide any missuse of your user ID." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "Main Windows". It repeats the icon description and the shortcut list, so a change
    ''' to either must also be made in ShortcutsTopic and InterfaceTopic, which carry their own copies.
    ''' </summary>
    Sub MainWindowsTopic()
        rtb1.Clear()
        ' The first line acts as a heading and is followed by an empty line. Neither
        ' ShortcutsTopic nor InterfaceTopic has this title.
        rtb1.AppendText("The Main Interface Windows." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' Nearly the same sentence also appears in LoginTopic and in every placeholder helper
        ' below. Each is a separate literal, so changing one leaves the others as they are.
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' The same string opens InterfaceTopic. Both copies must be edited to keep the two pages
        ' in agreement.
        rtb1.AppendText("The Right hand side of the main interface window (miw) there are icons for Lab Entry, Lab Report, Lab Record, Test Count, Culture Chemical and New Test. To open any of these window you just need to Click on the icon. the new windows will open for every purpose." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("The Menu Of the main windows is at the top of window which contains many links to other windows which can be accessed by Shortcuts. Below is the list of Short Cuts" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' The spaces after each key name line the labels up into a column only when the panel uses
        ' the 10 pt Microsoft Sans Serif set in the designer. A different font or size shifts the
        ' columns.
        rtb1.AppendText("Alt + P                Pathology (menu" + vbCrLf)
        ' The leading spaces indent each function key under its menu's Alt line. The page reads as
        ' groups: the Alt line names the menu, and the indented lines below it are that menu's
        ' keys.
        rtb1.AppendText("         F2              Patient Test" + vbCrLf)
        rtb1.AppendText("         F3              Lab Report" + vbCrLf)
        rtb1.AppendText("         F4              Create Test" + vbCrLf)
        rtb1.AppendText("         F5              Culture Chemical" + vbCrLf)
        rtb1.AppendText("         F6              Pathological Reports" + vbCrLf)
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        rtb1.AppendText("         F8              Create New Culture" + vbCrLf)
        ' An empty line separates each menu group from the next. The Help group at the end has no
        ' empty line after it, only the closing line break.
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + R                Reports (menu)" + vbCrLf)
        ' RichTextBox shows "&" as a plain character and does not treat it as an access-key
        ' marker, so the label appears with the ampersand.
        rtb1.AppendText("         F8              Pathological &Bill Report" + vbCrLf)
        ' F7 Patho Counter is listed under both the Pathology and the Reports groups. A change to
        ' its label has to be made in both lines, and again in the copies in the other two
        ' helpers.
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + U                User (menu)" + vbCrLf)
        rtb1.AppendText("         F9              Create User" + vbCrLf)
        ' F10 is one character wider than F2 to F9, so it is followed by fewer spaces to keep
        ' "Change Password" roughly in line with the other labels.
        rtb1.AppendText("         F10            Change Password" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + H                Help (menu)" + vbCrLf)
        ' The Help group holds an F1 line and a Ctrl line. The Ctrl entry is not indented, so it
        ' sits at the same level as the Alt lines.
        rtb1.AppendText("         F1              About PrineLia" + vbCrLf)
        ' The last line also ends in CR LF, which leaves an empty line after the text.
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "Shortcuts": only the shortcut list, without the interface paragraphs.
    ''' </summary>
    Sub ShortcutsTopic()
        ' The list starts at once, with no heading or introduction. This page opens directly on a
        ' shortcut line, unlike the other two pages that carry the list.
        rtb1.Clear()
        rtb1.AppendText("Alt + P                Pathology (menu" + vbCrLf)
        rtb1.AppendText("         F2              Patient Test" + vbCrLf)
        rtb1.AppendText("         F3              Lab Report" + vbCrLf)
        rtb1.AppendText("         F4              Create Test" + vbCrLf)
        rtb1.AppendText("         F5              Culture Chemical" + vbCrLf)
        rtb1.AppendText("         F6              Pathological Reports" + vbCrLf)
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        ' Empty lines appear only between groups. The lines inside a group follow each other with
        ' no gap.
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + R                Reports (menu)" + vbCrLf)
        rtb1.AppendText("         F8              Pathological &Bill Report" + vbCrLf)
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + U                User (menu)" + vbCrLf)
        rtb1.AppendText("         F9              Create User" + vbCrLf)
        rtb1.AppendText("         F10            Change Password" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + H                Help (menu)" + vbCrLf)
        rtb1.AppendText("         F1              About PrineLia" + vbCrLf)
        ' The page ends with the Ctrl line and its line break, the same ending as MainWindowsTopic
        ' and InterfaceTopic.
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "Interface": the icon and menu paragraphs followed by the same shortcut list.
    ''' </summary>
    Sub InterfaceTopic()
        ' The page starts with the icon paragraph and skips the heading and login sentence that
        ' MainWindowsTopic puts before it. The paragraphs that follow are the same strings
        ' MainWindowsTopic uses.
        rtb1.Clear()
        rtb1.AppendText("The Right hand side of the main interface window (miw) there are icons for Lab Entry, Lab Report, Lab Record, Test Count, Culture Chemical and New Test. To open any of these window you just need to Click on the icon. the new windows will open for every purpose." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("The Menu Of the main windows is at the top of window which contains many links to other windows which can be accessed by Shortcuts. Below is the list of Short Cuts" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' From here to the end, the lines are the same strings, in the same order, as the whole of
        ' ShortcutsTopic. This is a separate copy, and edits must be repeated there.
        rtb1.AppendText("Alt + P                Pathology (menu" + vbCrLf)
        rtb1.AppendText("         F2              Patient Test" + vbCrLf)
        rtb1.AppendText("         F3              Lab Report" + vbCrLf)
        rtb1.AppendText("         F4              Create Test" + vbCrLf)
        rtb1.AppendText("         F5              Culture Chemical" + vbCrLf)
        rtb1.AppendText("         F6              Pathological Reports" + vbCrLf)
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + R                Reports (menu)" + vbCrLf)
        rtb1.AppendText("         F8              Pathological &Bill Report" + vbCrLf)
        rtb1.AppendText("         F7              Patho Counter" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + U                User (menu)" + vbCrLf)
        rtb1.AppendText("         F9              Create User" + vbCrLf)
        rtb1.AppendText("         F10            Change Password" + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("Alt + H                Help (menu)" + vbCrLf)
        rtb1.AppendText("         F1              About PrineLia" + vbCrLf)
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + vbCrLf)
    End Sub
    ''' <summary>
    ''' Every helper from here to OtherTopic writes the same two paragraphs. A topic gets its own text only
    ''' by changing the helper that its branch calls.
    ''' </summary>
    Sub MastersTopic()
        rtb1.Clear()
        ' The first paragraph is the same string as the first paragraph of LoginTopic.
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        ' Only one empty line is written, between the two paragraphs. Each of these pages is
        ' therefore three lines of text followed by a final line break.
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Test Master" node in both handlers. Its output is the shared two-paragraph
    ''' page.
    ''' </summary>
    Sub TestMasterTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Field Master" node. Its output is the same as TestMasterTopic.
    ''' </summary>
    Sub FieldMasterTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Test Entry". To give this topic its own text, only the lines after Clear need
    ''' to change, and no handler edit is needed.
    ''' </summary>
    Sub TestEntryTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Test Report" node in both handlers.
    ''' </summary>
    Sub TestReportTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Main Entry". The shared two paragraphs are written after Clear.
    ''' </summary>
    Sub MainEntryTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Linked Entry". Its body is the same three calls after Clear as the helpers
    ''' around it.
    ''' </summary>
    Sub LinkedEntryTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Records" node.
    ''' </summary>
    Sub RecordsTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Record of Reports". The match is on the whole text, so the "Records" branch
    ''' does not catch this label even though the two start alike.
    ''' </summary>
    Sub RecordOfReportsTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Test Counter" node.
    ''' </summary>
    Sub TestCounterTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Page for "Tests".
    ''' </summary>
    Sub TestsTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Examinations" in both handlers.
    ''' </summary>
    Sub ExaminationsTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Asiatic Fluid". The helper name is spelled differently from that
    ''' text.
    ''' </summary>
    Sub AsciticFluidTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Plural Fluid".
    ''' </summary>
    Sub PleuralFluidTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for "Cerebro Spinal Fluid". The text in the handlers has spaces between all three
    ''' words.
    ''' </summary>
    Sub CerebroSpinalFluidTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Seminal Fluid".
    ''' </summary>
    Sub SeminalFluidTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Urine".
    ''' </summary>
    Sub UrineTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Stool".
    ''' </summary>
    Sub StoolTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Bone Marrow".
    ''' </summary>
    Sub BoneMarrowTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the "Cultures" node.
    ''' </summary>
    Sub CulturesTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from the node whose text is exactly "Entry". Nodes such as "Test Entry" or "Main
    ''' Entry" match their own branches instead, because the comparison is on the whole text.
    ''' </summary>
    Sub EntryTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Changing Chemical".
    ''' </summary>
    Sub ChangingChemicalTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Blood Grouping".
    ''' </summary>
    Sub BloodGroupingTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Bilirubin".
    ''' </summary>
    Sub BilirubinTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for "Complete Blood Count (CBC)", including the abbreviation in parentheses.
    ''' </summary>
    Sub CompleteBloodCountTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for "ESR". Because the comparison is case-sensitive, a node captioned "Esr" would not
    ''' reach it.
    ''' </summary>
    Sub EsrTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Lever Function Test (LFT)".
    ''' </summary>
    Sub LiverFunctionTestTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Lipid Profile".
    ''' </summary>
    Sub LipidProfileTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Prothombine Time".
    ''' </summary>
    Sub ProthrombinTimeTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for "T3,T4,TSH", written with no spaces after the commas.
    ''' </summary>
    Sub T3T4TshTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Total Protein Count".
    ''' </summary>
    Sub TotalProteinCountTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Reached from "Widal".
    ''' </summary>
    Sub WidalTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Defferential Blood Count (DLC)".
    ''' </summary>
    Sub DifferentialCountTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Called for the node text "Chooshing Fields". This is the last named branch before the Else
    ''' in both handlers.
    ''' </summary>
    Sub ChoosingFieldsTopic()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
    ''' <summary>
    ''' Used only by the final Else branch. Its text is what any node without its own branch
    ''' displays.
    ''' </summary>
    Sub OtherTopic()
        ' Its text is the same as the helpers above. From the panel alone, a node that has no
        ' branch cannot be told apart from one that reaches a placeholder helper.
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + vbCrLf)
        rtb1.AppendText(vbCrLf)
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + vbCrLf)
    End Sub
End Class
