''' <summary>
''' A mailing-address form where the checkbox shows or hides the logo, Submit displays the joined
''' name and address, Clear resets the fields and logo box, and Exit closes the form.
''' </summary>
Public Class Form1

    Private Sub Chck_Show_Logo_CheckedChanged(sender As Object, e As EventArgs) Handles chck_Show_Logo.CheckedChanged
        pic_Mail_Logo.Visible = chck_Show_Logo.Checked
    End Sub

    Private Sub btn_Submit_Click(sender As Object, e As EventArgs) Handles btn_Submit.Click

        Dim fullName As String = txt_First.Text & " " & txt_Last.Text
        ' Street goes on its own line, then city, state and zip in the form "City, State Zip".
        Dim address As String = txt_Street.Text & ControlChars.NewLine &
            txt_City.Text & ", " & txt_State.Text & " " & txt_Zip.Text

        MessageBox.Show(fullName & ControlChars.NewLine & address)
    End Sub

    Private Sub btn_Clear_Click(sender As Object, e As EventArgs) Handles btn_Clear.Click
        txt_First.Clear()
        txt_Last.Clear()
        txt_Zip.Clear()
        txt_Street.Clear()
        txt_State.Clear()
        txt_City.Clear()
        ' Setting Checked to True raises CheckedChanged only if the box was unchecked, and that
        ' handler shows the logo again.
        chck_Show_Logo.Checked = True
        txt_First.Focus()
    End Sub

    Private Sub btn_Exit_Click(sender As Object, e As EventArgs) Handles btn_Exit.Click
        Me.Close()
    End Sub
End Class
