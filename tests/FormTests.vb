''' <summary>
''' Opens each window and checks its content: Form2's label must fit its client area, Form3 and
''' Form4 must show vertically scrolling text, and Form1's buttons must open windows titled All
''' Options, Help and About.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub AllOptionsShowsItsTextInsideTheForm()
        Using form As New Form2()
            form.Show()
            Dim label = form.Controls("Label1")
            Assert.Contains("-P port", label.Text)
            ' Both rectangles use client coordinates; the label's bounds become the failure
            ' message.
            Assert.True(form.ClientRectangle.Contains(label.Bounds), label.Bounds.ToString())
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Form3), "All Options")>
    <InlineData(GetType(Form4), "RedirectDemo")>
    Public Sub HelpAndAboutShowTheirTextWithAVerticalScrollBar(formType As Type, expected As String)
        Using form = CType(Activator.CreateInstance(formType), Form)
            form.Show()
            Dim box = CType(form.Controls("TextBox1"), TextBox)
            Assert.Contains(expected, box.Text)
            Assert.Equal(ScrollBars.Vertical, box.ScrollBars)
        End Using
    End Sub

    <Fact>
    Public Sub MainWindowButtonsOpenTheirWindows()
        Dim titles As New Dictionary(Of String, String) From {{"Button1", "All Options"}, {"Button2", "Help"}, {"Button3", "About"}}
        Using main As New Form1()
            main.Show()
            For Each pair In titles
                CType(main.Controls(pair.Key), Button).PerformClick()
                ' Single fails when no open form, or more than one, has this title, so a duplicate
                ' window also fails.
                Dim opened = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = pair.Value)
                Assert.True(opened.Visible)
                opened.Close()
            Next
        End Using
    End Sub
End Class
