' Drives Form1 as the program starts it. Mono's Windows Forms crashes when forms are made on
' two test threads at once, so every form test stays in this one class.
Public Class Form1Tests
    Private Shared Sub AssertShown(form As Form1, aboutPage As Boolean)
        For Each control As Control In {form.InfoBack, form.Title, form.Info, form.GoBack}
            Assert.Equal(aboutPage, control.Visible)
        Next
        For Each control As Control In {form.WebBrowser1, form.back, form.forward, form.Button1, form.Button2, form.TextBox1, form.PictureBox1}
            Assert.Equal(Not aboutPage, control.Visible)
        Next
    End Sub

    <Fact>
    Public Sub OpensOnTheBrowserWithTheAboutPageHidden()
        Using form As New Form1()
            form.Show()
            AssertShown(form, aboutPage:=False)
        End Using
    End Sub

    <Fact>
    Public Sub AboutButtonShowsTheAboutPageAndGoBackReturns()
        Using form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            AssertShown(form, aboutPage:=True)
            form.GoBack.PerformClick()
            AssertShown(form, aboutPage:=False)
        End Using
    End Sub
End Class
