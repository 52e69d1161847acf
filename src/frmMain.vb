''' <summary>
''' Builds a bulleted, forum-style markup entry for one member from the values typed into this form.
''' Each text box and status option copies its value into a matching field when it changes, and the
''' generate button reads only those fields. The button writes a colored bold name line, a gamertag
''' line and a linked card image line, then appends up to three comment lines. It stores the result
''' in strCode, opens frmCode and closes this form.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' These fields stay Nothing until their control first raises a change event, and Nothing
    ''' concatenates as an empty string.
    ''' </summary>
    Dim strHMUserName As String
    Dim strXBLGamertag As String
    ''' <summary>
    ''' Holds a color name that goes into the name line's color tag; if no option ever fires, the
    ''' tag comes out as "[color=]".
    ''' </summary>
    Dim strHMStatus As String
    Dim strComment1 As String
    Dim strComment2 As String
    Dim strComment3 As String

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("Created by Calnelia to aid in updating the Torleria Gamertag Database", "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The handler does not test Checked, so whichever option raised the event last sets the color.
    ''' </summary>
    Private Sub optAdmin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAdmin.CheckedChanged
        strHMStatus = "darkblue"
    End Sub

    Private Sub optStaff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStaff.CheckedChanged
        strHMStatus = "green"
    End Sub

    Private Sub optMember_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMember.CheckedChanged
        strHMStatus = "black"
    End Sub

    Private Sub txtHMUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHMUserName.TextChanged
        strHMUserName = txtHMUserName.Text
    End Sub

    Private Sub txtXBLGamertag_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtXBLGamertag.TextChanged
        strXBLGamertag = txtXBLGamertag.Text
        ' strGamertagURL is used in both the profile link and the image path, with each space
        ' turned into a plus sign; for example "Some Tag" becomes "Some+Tag", and no other
        ' characters are changed.
        strGamertagURL = Replace(strXBLGamertag, " ", "+")
    End Sub

    Private Sub txtComment1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComment1.TextChanged
        strComment1 = txtComment1.Text
    End Sub

    Private Sub txtComment2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComment2.TextChanged
        strComment2 = txtComment2.Text
    End Sub

    Private Sub txtComment3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComment3.TextChanged
        strComment3 = txtComment3.Text
    End Sub

    Private Sub btnGenerateCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateCode.Click
        ' The four blocks run in order and each later match overwrites strCode, so the fullest
        ' matching form wins. In VB an unset Nothing field equals "", so an untouched comment box
        ' counts as empty.
        If strComment1 = "" Then
            strCode = "[*] [b][color=" & strHMStatus & "]" & strHMUserName & "[/color][/b]" & vbNewLine & "[-] [color=orange]Xbox LIVE[/color] [color=darkblue]Gamer Tag[/color]: " & strXBLGamertag & vbNewLine & "[*] [url=http://live.xbox.com/en-US/profile/profile.aspx?pp=0&GamerTag=" & strGamertagURL & "][img]http://card.mygamercard.net/sig/" & strGamertagURL & ".png[/img][/url]"
        End If

        If strComment1 <> "" Then
            strCode = "[*] [b][color=" & strHMStatus & "]" & strHMUserName & "[/color][/b]" & vbNewLine & "[-] [color=orange]Xbox LIVE[/color] [color=darkblue]Gamer Tag[/color]: " & strXBLGamertag & vbNewLine & "[*] [url=http://live.xbox.com/en-US/profile/profile.aspx?pp=0&GamerTag=" & strGamertagURL & "][img]http://card.mygamercard.net/sig/" & strGamertagURL & ".png[/img][/url]" & vbNewLine & "[-] " & strComment1
        End If

        ' Comments are added only as an unbroken run from the first. With comments 1 and 3 filled
        ' and 2 empty, the last two tests fail, so the output keeps only comment 1.
        If strComment1 <> "" And strComment2 <> "" Then
            strCode = "[*] [b][color=" & strHMStatus & "]" & strHMUserName & "[/color][/b]" & vbNewLine & "[-] [color=orange]Xbox LIVE[/color] [color=darkblue]Gamer Tag[/color]: " & strXBLGamertag & vbNewLine & "[*] [url=http://live.xbox.com/en-US/profile/profile.aspx?pp=0&GamerTag=" & strGamertagURL & "][img]http://card.mygamercard.net/sig/" & strGamertagURL & ".png[/img][/url]" & vbNewLine & "[-] " & strComment1 & vbNewLine & "[-] " & strComment2
        End If

        If strComment1 <> "" And strComment2 <> "" And strComment3 <> "" Then
            strCode = "[*] [b][color=" & strHMStatus & "]" & strHMUserName & "[/color][/b]" & vbNewLine & "[-] [color=orange]Xbox LIVE[/color] [color=darkblue]Gamer Tag[/color]: " & strXBLGamertag & vbNewLine & "[*] [url=http://live.xbox.com/en-US/profile/profile.aspx?pp=0&GamerTag=" & strGamertagURL & "][img]http://card.mygamercard.net/sig/" & strGamertagURL & ".png[/img][/url]" & vbNewLine & "[-] " & strComment1 & vbNewLine & "[-] " & strComment2 & vbNewLine & "[-] " & strComment3
        End If

        ' strCode is already set at this point, before the next form is created and shown.
        Dim frm As New frmCode
        frm.Show()

        Me.Close()
    End Sub
End Class
