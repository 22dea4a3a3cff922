' The jobs of the Mailing Labels window, through Form1's own controls and handlers.
Public Class Form1Tests

    ''' <summary>
    ''' Showing the form matters because a control's Visible reads False while its form is hidden,
    ''' so the logo assertions would fail on a form that was only constructed.
    ''' </summary>
    Private Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Looks only among the form's direct child controls by name, and yields Nothing for a name not
    ''' found there; returning Object lets callers set Text, Checked or Image late-bound.
    ''' </summary>
    Private Function Find(form As Form, name As String) As Object
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' These six values make up the label that the Submit test expects.
    ''' </summary>
    Private Sub Fill(form As Form)
        Find(form, "txt_First").Text = "Ada"
        Find(form, "txt_Last").Text = "Lovelace"
        Find(form, "txt_Street").Text = "12 Elm St"
        Find(form, "txt_City").Text = "Springfield"
        Find(form, "txt_State").Text = "IL"
        Find(form, "txt_Zip").Text = "62701"
    End Sub

    <Fact>
    Public Sub Opens_with_its_title_and_logo()
        Using form = Shown()
            Assert.Equal("Mailing Labels", form.Text)
            Assert.NotNull(Find(form, "pic_Mail_Logo").Image)
            Assert.True(Find(form, "pic_Mail_Logo").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Show_Logo_hides_and_shows_the_logo()
        Using form = Shown()
            Find(form, "chck_Show_Logo").Checked = False
            Assert.False(Find(form, "pic_Mail_Logo").Visible)
            Find(form, "chck_Show_Logo").Checked = True
            Assert.True(Find(form, "pic_Mail_Logo").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Submit_shows_the_label_in_a_message_box()
        Using form = Shown(), timer As New Timer With {.Interval = 100}
            Dim message As String = Nothing
            ' Each tick looks for an open form whose type has a non-public instance field
            ' msgbox_text, reads it, stops the timer and closes that form so the blocked click can
            ' return.
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        Dim field = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If field IsNot Nothing Then
                            message = field.GetValue(box)
                            timer.Stop()
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            Fill(form)
            ' The timer must start before the click, because the click stays inside its handler
            ' until the box is closed.
            timer.Start()
            Find(form, "btn_Submit").PerformClick()
            ' The expected label is first and last name joined by a space, then the street, then
            ' "City, State Zip", on lines split by newlines.
            Assert.Equal("Ada Lovelace" & ControlChars.NewLine & "12 Elm St" & ControlChars.NewLine & "Springfield, IL 62701", message)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_empties_the_fields_and_brings_the_logo_back()
        Using form = Shown()
            Fill(form)
            ' Unchecking first proves that Clear restores both the checkbox and the logo.
            Find(form, "chck_Show_Logo").Checked = False
            Find(form, "btn_Clear").PerformClick()
            For Each name In {"txt_First", "txt_Last", "txt_Street", "txt_City", "txt_State", "txt_Zip"}
                Assert.Equal("", Find(form, name).Text)
            Next
            Assert.True(Find(form, "chck_Show_Logo").Checked)
            Assert.True(Find(form, "pic_Mail_Logo").Visible)
            Assert.Same(Find(form, "txt_First"), form.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub Exit_closes_the_window()
        ' There is no Using here, since Exit is expected to close and dispose the form itself.
        Dim form = Shown()
        Find(form, "btn_Exit").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
