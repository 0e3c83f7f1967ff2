Public Class MainWindowTests

    <Fact>
    Public Sub AboutBoxShowsTheAssembly()
        Using f As New AboutBox1
            f.Show()
            Assert.Equal("نظام العيادة", f.LabelProductName.Text)
            Assert.Equal("Version 1.0.0.0", f.LabelVersion.Text)
            Assert.Equal("عيادة الكلية", f.LabelCompanyName.Text)
        End Using
    End Sub
End Class
