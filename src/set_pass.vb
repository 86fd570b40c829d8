''' <summary>
''' Stores a new password entered twice on the form. It checks that the entries match and have at
''' least eight characters, then XOR-masks the password and writes it under a LocalMachine registry
''' key. After that it opens the pass form.
''' </summary>
Public Class set_pass


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'CODE TO SET THE PASSWORD AND GOTO THE MAIN MENUE
        Dim oldpass As String
        Dim reg As Microsoft.Win32.RegistryKey
        Dim passw As String
        Dim pass As pass
        ' A mismatch is reported before length, and either error exits before the registry is
        ' touched.
        If TextBox1.Text <> TextBox2.Text Then
            MsgBox("The password entered in the two boxes do not match.Please try again", MsgBoxStyle.Critical)
            Exit Sub
        ElseIf Len(TextBox1.Text) < 8 Then
            MsgBox("The length of password must be greater than or equal to 8.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' CreateSubKey opens the key or creates it if absent; Finally closes it even when a write
        ' throws.
        reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\FP")
        Try
            oldpass = reg.GetValue("d", "none")
            passw = XorString(TextBox1.Text, "sdfjbds")

            reg.SetValue("a", "HJkdfsf12")
            reg.SetValue("b", "sdfdsmm098")
            reg.SetValue("c", "9484jf")
            ' Only "d" depends on input; the other five values get the same fixed strings on every
            ' save.
            reg.SetValue("d", passw)
            reg.SetValue("e", "xfvbmp3")
            reg.SetValue("f", "vvmoiad03")
        Finally
            reg.Close()
        End Try
        MsgBox("New password is set successfully", MsgBoxStyle.Information)
        pass = New pass
        pass.Show()
        Me.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hide leaves this form instance alive rather than closing it.
        Me.Hide()
    End Sub
    Function XorString(ByVal targetString As String, ByVal maskValue As String) As String
        'A simple enrptyion code 
        Dim i As Integer = 0
        Dim outputstring As String = ""
        Dim s As Char
        For Each s In targetString.ToCharArray
            ' The mask index wraps, so a nine-character password with the seven-character mask
            ' reuses mask positions 0 and 1. Applying XorString twice with the same mask restores
            ' the text.
            outputstring &= Chr(Asc(s) Xor Asc(maskValue.Substring(i, 1)))

            i = (i + 1) Mod maskValue.Length
        Next
        Return outputstring
    End Function

    Private Sub set_pass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
