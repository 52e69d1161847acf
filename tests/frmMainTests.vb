' Drives frmMain as a user would: finds its controls by name, fills them and clicks.
Public Class frmMainTests

    ''' <summary>
    ''' Searches nested containers as well and takes the first match. If no control has that name,
    ''' indexing the empty array throws.
    ''' </summary>
    Private Shared Function Find(ByVal frm As Form, ByVal strName As String) As Control
        Return frm.Controls.Find(strName, True)(0)
    End Function

    ''' <summary>
    ''' Finds the top-level menu and then its drop-down item by name, and fires the item's click as
    ''' a user would.
    ''' </summary>
    Private Shared Sub ClickMenu(ByVal frm As Form, ByVal strMenu As String, ByVal strItem As String)
        CType(frm.MainMenuStrip.Items(strMenu), ToolStripMenuItem).DropDownItems(strItem).PerformClick()
    End Sub

    ' Opens frmMain, sets each named TextBox (or checks the named RadioButton), presses
    ' Generate Code and returns the text that the opened frmCode shows.
    Private Shared Function GenerateCode(ByVal ParamArray strFields() As String) As String
        Dim frm As New frmMain
        frm.Show()
        ' Arguments come in pairs of control name and value. A name starting with "opt" only
        ' checks that RadioButton and ignores its value, so callers pass "" there.
        For i As Integer = 0 To strFields.Length - 1 Step 2
            If strFields(i).StartsWith("opt") Then
                CType(Find(frm, strFields(i)), RadioButton).Checked = True
            Else
                Find(frm, strFields(i)).Text = strFields(i + 1)
            End If
        Next
        ' Generate Code is expected to dispose frmMain, so the entry is read from the frmCode
        ' window found by name among the open forms.
        CType(Find(frm, "btnGenerateCode"), Button).PerformClick()
        Assert.True(frm.IsDisposed)
        Dim frmEntry As Form = Application.OpenForms("frmCode")
        Dim strEntry As String = Find(frmEntry, "txtCode").Text
        ' Closing the window keeps a later call's lookup by name from finding this entry's form.
        frmEntry.Close()
        Return strEntry
    End Function

    <Fact> _
    Public Sub GenerateCode_OpensTheEntryAndClosesTheMainForm()
        ' Spaces in the gamertag become "+" in both image and profile links. Admin gives darkblue,
        ' and one comment gives one "[-]" line.
        Dim strEntry As String = GenerateCode("txtHMUserName", "Calnelia", "txtXBLGamertag", "Some Player", _
            "optAdmin", "", "txtComment1", "First")
        Assert.Equal("[*] [b][color=darkblue]Calnelia[/color][/b]" & vbNewLine & _
            "[-] [color=orange]Xbox LIVE[/color] [color=darkblue]Gamer Tag[/color]: Some Player" & vbNewLine & _
            "[*] [url=http://live.xbox.com/en-US/profile/profile.aspx?pp=0&GamerTag=Some+Player]" & _
            "[img]http://card.mygamercard.net/sig/Some+Player.png[/img][/url]" & vbNewLine & _
            "[-] First", strEntry)
    End Sub

    <Fact> _
    Public Sub GenerateCode_MemberTypeSetsTheColour()
        ' Admin alone gives darkblue, but Staff checked after it gives green. With no type chosen,
        ' the colour is empty.
        Assert.StartsWith("[*] [b][color=green]", GenerateCode("optAdmin", "", "optStaff", ""))
        Assert.StartsWith("[*] [b][color=black]", GenerateCode("optMember", ""))
        Assert.StartsWith("[*] [b][color=]", GenerateCode("txtHMUserName", "Calnelia"))
    End Sub

    <Fact> _
    Public Sub GenerateCode_CommentNeedsTheOnesBeforeIt()
        ' Comments only appear in order. Without the first, none show and the entry ends with the
        ' card's link. With the first and third but not the second, only the first shows.
        Assert.EndsWith("[/url]", GenerateCode("txtComment2", "Two", "txtComment3", "Three"))
        Assert.EndsWith("[-] One", GenerateCode("txtComment1", "One", "txtComment3", "Three"))
        Assert.EndsWith("[-] One" & vbNewLine & "[-] Two" & vbNewLine & "[-] Three", _
            GenerateCode("txtComment1", "One", "txtComment2", "Two", "txtComment3", "Three"))
    End Sub

    <Fact> _
    Public Sub HelpAbout_ShowsTheMessageBox()
        Dim frm As New frmMain
        frm.Show()
        Dim strMessage As String = Nothing
        ' The About box is modal and blocks ClickMenu, so this timer ticks on the box's message
        ' loop to read and close it.
        Dim tmrClose As New Timer With {.Interval = 200}
        AddHandler tmrClose.Tick, _
            Sub()
                For Each frmOpen As Form In Application.OpenForms
                    If frmOpen.Text = "About" Then
                        ' Mono draws the message box itself and keeps its text in this field.
                        strMessage = frmOpen.GetType().GetField("msgbox_text", _
                            Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(frmOpen)
                        ' Stopping first keeps a later tick from looking again.
                        tmrClose.Stop()
                        frmOpen.Close()
                        Exit For
                    End If
                Next
            End Sub
        tmrClose.Start()
        ClickMenu(frm, "HelpToolStripMenuItem", "AboutToolStripMenuItem")
        frm.Close()
        Assert.Equal("Created by Calnelia to aid in updating the Torleria Gamertag Database", strMessage)
    End Sub

    <Fact> _
    Public Sub FileExit_ClosesTheMainForm()
        Dim frm As New frmMain
        frm.Show()
        ' Exit is expected to dispose the form.
        ClickMenu(frm, "FileToolStripMenuItem", "ExitToolStripMenuItem")
        Assert.True(frm.IsDisposed)
        ' Takes the quit message that Application.Exit posts, so later tests' windows still run.
        Application.DoEvents()
    End Sub
End Class
