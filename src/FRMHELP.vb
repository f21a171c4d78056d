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
            ta()
        ElseIf e.Node.Text.Equals("User Creation") Then
            tb()
        ElseIf e.Node.Text.Equals("Change Password") Then
            tc()
        ElseIf e.Node.Text.Equals("Main Windows") Then
            td()
        ElseIf e.Node.Text.Equals("Shortcuts") Then
            te()
        ElseIf e.Node.Text.Equals("Interface") Then
            tf()
        ElseIf e.Node.Text.Equals("Masters") Then
            tg()
        ElseIf e.Node.Text.Equals("Test Master") Then
            th()
        ElseIf e.Node.Text.Equals("Field Master") Then
            ti()
        ElseIf e.Node.Text.Equals("Test Entry") Then
            tj()
        ElseIf e.Node.Text.Equals("Test Report") Then
            tk()
        ElseIf e.Node.Text.Equals("Main Entry") Then
            tl()
        ElseIf e.Node.Text.Equals("Linked Entry") Then
            tm()
        ElseIf e.Node.Text.Equals("Records") Then
            tn()
        ElseIf e.Node.Text.Equals("Record of Reports") Then
            toa()
        ElseIf e.Node.Text.Equals("Test Counter") Then
            tp()
        ElseIf e.Node.Text.Equals("Tests") Then
            tq()
        ElseIf e.Node.Text.Equals("Examinations") Then
            tr()
        ElseIf e.Node.Text.Equals("Asiatic Fluid") Then
            ts()
        ElseIf e.Node.Text.Equals("Plural Fluid") Then
            tt()
        ElseIf e.Node.Text.Equals("Cerebro Spinal Fluid") Then
            tu()
        ElseIf e.Node.Text.Equals("Seminal Fluid") Then
            tv()
        ElseIf e.Node.Text.Equals("Urine") Then
            tw()
        ElseIf e.Node.Text.Equals("Stool") Then
            tx()
        ElseIf e.Node.Text.Equals("Bone Marrow") Then
            ty()
        ElseIf e.Node.Text.Equals("Cultures") Then
            tz()
        ElseIf e.Node.Text.Equals("Entry") Then
            t1()
        ElseIf e.Node.Text.Equals("Changing Chemical") Then
            t2()
        ElseIf e.Node.Text.Equals("Blood Grouping") Then
            t3()
        ElseIf e.Node.Text.Equals("Bilirubin") Then
            t4()
        ElseIf e.Node.Text.Equals("Complete Blood Count (CBC)") Then
            t5()
        ElseIf e.Node.Text.Equals("ESR") Then
            t6()
        ElseIf e.Node.Text.Equals("Lever Function Test (LFT)") Then
            t7()
        ElseIf e.Node.Text.Equals("Lipid Profile") Then
            t8()
        ElseIf e.Node.Text.Equals("Prothombine Time") Then
            t9()
        ElseIf e.Node.Text.Equals("T3,T4,TSH") Then
            t10()
        ElseIf e.Node.Text.Equals("Total Protein Count") Then
            t11()
        ElseIf e.Node.Text.Equals("Widal") Then
            t12()
        ElseIf e.Node.Text.Equals("Defferential Blood Count (DLC)") Then
            t13()
        ElseIf e.Node.Text.Equals("Chooshing Fields") Then
            t14()
        Else
            ' Reached by any node whose text is not listed above. A new tree node therefore shows
            ' the text from t15 until a branch is added for it in both handlers.
            t15()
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
        If e.Node.Text.Equals("Login") Then
            ta()
        ElseIf e.Node.Text.Equals("User Creation") Then
            tb()
        ElseIf e.Node.Text.Equals("Change Password") Then
            tc()
        ElseIf e.Node.Text.Equals("Main Windows") Then
            td()
        ElseIf e.Node.Text.Equals("Shortcuts") Then
            te()
        ElseIf e.Node.Text.Equals("Interface") Then
            tf()
        ElseIf e.Node.Text.Equals("Masters") Then
            tg()
        ElseIf e.Node.Text.Equals("Test Master") Then
            th()
        ElseIf e.Node.Text.Equals("Field Master") Then
            ti()
        ElseIf e.Node.Text.Equals("Test Entry") Then
            tj()
        ElseIf e.Node.Text.Equals("Test Report") Then
            tk()
        ElseIf e.Node.Text.Equals("Main Entry") Then
            tl()
        ElseIf e.Node.Text.Equals("Linked Entry") Then
            tm()
        ElseIf e.Node.Text.Equals("Records") Then
            tn()
        ElseIf e.Node.Text.Equals("Record of Reports") Then
            toa()
        ElseIf e.Node.Text.Equals("Test Counter") Then
            tp()
        ElseIf e.Node.Text.Equals("Tests") Then
            tq()
        ElseIf e.Node.Text.Equals("Examinations") Then
            tr()
        ElseIf e.Node.Text.Equals("Asiatic Fluid") Then
            ts()
        ElseIf e.Node.Text.Equals("Plural Fluid") Then
            tt()
        ElseIf e.Node.Text.Equals("Cerebro Spinal Fluid") Then
            tu()
        ElseIf e.Node.Text.Equals("Seminal Fluid") Then
            tv()
        ElseIf e.Node.Text.Equals("Urine") Then
            tw()
        ElseIf e.Node.Text.Equals("Stool") Then
            tx()
        ElseIf e.Node.Text.Equals("Bone Marrow") Then
            ty()
        ElseIf e.Node.Text.Equals("Cultures") Then
            tz()
        ElseIf e.Node.Text.Equals("Entry") Then
            t1()
        ElseIf e.Node.Text.Equals("Changing Chemical") Then
            t2()
        ElseIf e.Node.Text.Equals("Blood Grouping") Then
            t3()
        ElseIf e.Node.Text.Equals("Bilirubin") Then
            t4()
        ElseIf e.Node.Text.Equals("Complete Blood Count (CBC)") Then
            t5()
        ElseIf e.Node.Text.Equals("ESR") Then
            t6()
        ElseIf e.Node.Text.Equals("Lever Function Test (LFT)") Then
            t7()
        ElseIf e.Node.Text.Equals("Lipid Profile") Then
            t8()
        ElseIf e.Node.Text.Equals("Prothombine Time") Then
            t9()
        ElseIf e.Node.Text.Equals("T3,T4,TSH") Then
            t10()
        ElseIf e.Node.Text.Equals("Total Protein Count") Then
            t11()
        ElseIf e.Node.Text.Equals("Widal") Then
            t12()
        ElseIf e.Node.Text.Equals("Defferential Blood Count (DLC)") Then
            t13()
        ElseIf e.Node.Text.Equals("Chooshing Fields") Then
            t14()
        Else
            t15()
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
    Sub ta()
        ' Clear comes first in every helper, so selecting topics one after another replaces the
        ' panel's text rather than adding to it.
        rtb1.Clear()
        ' Each paragraph ends with Chr(13) + Chr(10), a carriage return and line feed. The lone CR
        ' LF on the next line adds the empty line between paragraphs.
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging in Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("This login also decides your permissions (basic version does not have this feature) like acoounts, registration, reporting, administration etc." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Don't Disclose your ID and Password to any one the responcibility of entries by your Login ID will be yours." + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "User Creation".
    ''' </summary>
    Sub tb()
        rtb1.Clear()
        rtb1.AppendText("To Create new user Select the type of permissions you want to assign to a user (in Basic Version of Software only one type of user is defined) type their name and other details required." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Try to keep the Login id as it will resemble your name to find the entries done by you will be distingused easyly." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("create an user very carefuly" + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "Change Password".
    ''' </summary>
    Sub tc()
        rtb1.Clear()
        rtb1.AppendText("Administrator does not need to know the old password of a user to change the password. but users may only be able to change their own password.." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("You should change your password regularly to avoide any missuse of your user ID." + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "Main Windows". It repeats the icon description and the shortcut list, so a change
    ''' to either must also be made in te and tf, which carry their own copies.
    ''' </summary>
    Sub td()
        rtb1.Clear()
        rtb1.AppendText("The Main Interface Windows." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("The Right hand side of the main interface window (miw) there are icons for Lab Entry, Lab Report, Lab Record, Test Count, Culture Chemical and New Test. To open any of these window you just need to Click on the icon. the new windows will open for every purpose." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("The Menu Of the main windows is at the top of window which contains many links to other windows which can be accessed by Shortcuts. Below is the list of Short Cuts" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        ' The spaces after each key name line the labels up into a column only when the panel uses
        ' the 10 pt Microsoft Sans Serif set in the designer. A different font or size shifts the
        ' columns.
        rtb1.AppendText("Alt + P                Pathology (menu" + Chr(13) + Chr(10))
        rtb1.AppendText("         F2              Patient Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F3              Lab Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F4              Create Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F5              Culture Chemical" + Chr(13) + Chr(10))
        rtb1.AppendText("         F6              Pathological Reports" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText("         F8              Create New Culture" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + R                Reports (menu)" + Chr(13) + Chr(10))
        ' RichTextBox shows "&" as a plain character and does not treat it as an access-key
        ' marker, so the label appears with the ampersand.
        rtb1.AppendText("         F8              Pathological &Bill Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + U                User (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F9              Create User" + Chr(13) + Chr(10))
        rtb1.AppendText("         F10            Change Password" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + H                Help (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F1              About PrineLia" + Chr(13) + Chr(10))
        ' The last line also ends in CR LF, which leaves an empty line after the text.
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "Shortcuts": only the shortcut list, without the interface paragraphs.
    ''' </summary>
    Sub te()
        rtb1.Clear()
        rtb1.AppendText("Alt + P                Pathology (menu" + Chr(13) + Chr(10))
        rtb1.AppendText("         F2              Patient Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F3              Lab Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F4              Create Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F5              Culture Chemical" + Chr(13) + Chr(10))
        rtb1.AppendText("         F6              Pathological Reports" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + R                Reports (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F8              Pathological &Bill Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + U                User (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F9              Create User" + Chr(13) + Chr(10))
        rtb1.AppendText("         F10            Change Password" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + H                Help (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F1              About PrineLia" + Chr(13) + Chr(10))
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "Interface": the icon and menu paragraphs followed by the same shortcut list.
    ''' </summary>
    Sub tf()
        rtb1.Clear()
        rtb1.AppendText("The Right hand side of the main interface window (miw) there are icons for Lab Entry, Lab Report, Lab Record, Test Count, Culture Chemical and New Test. To open any of these window you just need to Click on the icon. the new windows will open for every purpose." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("The Menu Of the main windows is at the top of window which contains many links to other windows which can be accessed by Shortcuts. Below is the list of Short Cuts" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + P                Pathology (menu" + Chr(13) + Chr(10))
        rtb1.AppendText("         F2              Patient Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F3              Lab Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F4              Create Test" + Chr(13) + Chr(10))
        rtb1.AppendText("         F5              Culture Chemical" + Chr(13) + Chr(10))
        rtb1.AppendText("         F6              Pathological Reports" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + R                Reports (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F8              Pathological &Bill Report" + Chr(13) + Chr(10))
        rtb1.AppendText("         F7              Patho Counter" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + U                User (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F9              Create User" + Chr(13) + Chr(10))
        rtb1.AppendText("         F10            Change Password" + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("Alt + H                Help (menu)" + Chr(13) + Chr(10))
        rtb1.AppendText("         F1              About PrineLia" + Chr(13) + Chr(10))
        rtb1.AppendText("Ctrl + M              Contact Cybezo" + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Every helper from here to t15 writes the same two paragraphs. A topic gets its own text only
    ''' by changing the helper that its branch calls.
    ''' </summary>
    Sub tg()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub th()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub ti()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tj()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tk()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tl()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tm()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tn()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub toa()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tp()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Page for "Tests".
    ''' </summary>
    Sub tq()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tr()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub ts()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tt()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tu()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tv()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tw()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tx()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub ty()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub tz()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t1()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t2()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t3()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t4()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t5()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t6()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t7()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t8()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t9()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t10()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t11()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t12()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t13()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    Sub t14()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
    ''' <summary>
    ''' Used only by the final Else branch. Its text is what any node without its own branch
    ''' displays.
    ''' </summary>
    Sub t15()
        rtb1.Clear()
        rtb1.AppendText("The Software will only open on valid login with Login ID and Password Created by Administrator." + Chr(13) + Chr(10))
        rtb1.AppendText(Chr(13) + Chr(10))
        rtb1.AppendText("After Loging Successfully you will be redirected to the main interface of the software." + Chr(13) + Chr(10))
    End Sub
End Class
