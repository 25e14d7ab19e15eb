''' <summary>
''' Tests that open Form4 and Form5 and check their background and picture image sizes and that each
''' sets its own icon; the Form4 test also waits until the WebBrowser1 control becomes visible.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub Form4ShowsItsPageOnceTimer1HasTicked()
        Using form As New Discovery_TVO.Form4()
            form.Show()
            Dim page = form.Controls("WebBrowser1")
            Assert.False(page.Visible)
            Dim clock = Stopwatch.StartNew()
            ' Application.DoEvents pumps the message loop so the form's timer events can run; the
            ' 6000 ms cap ends the wait if the control never shows.
            While Not page.Visible AndAlso clock.ElapsedMilliseconds < 6000
                Application.DoEvents()
            End While
            Assert.True(page.Visible)
            ' The 2500 ms lower bound fails the test if the control appears almost at once.
            Assert.InRange(clock.ElapsedMilliseconds, 2500, 6000)
            Assert.Equal(New Size(333, 185), form.BackgroundImage.Size)
            Assert.Equal(New Size(128, 15), CType(form.Controls("PictureBox1"), PictureBox).Image.Size)
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub Form5ShowsTheRequirements()
        Using form As New Discovery_TVO.Form5()
            form.Show()
            Assert.Equal(New Size(350, 227), form.BackgroundImage.Size)
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub
End Class
