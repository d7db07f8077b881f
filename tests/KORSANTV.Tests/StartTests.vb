''' <summary>
''' Opens Form1 and checks its 724 by 492 size and that ListBox1 holds the 51 resource rows in
''' order.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensAtItsSizeWithTheTvListFromTheResources()
        Using form As New Form1()
            form.Show()
            Assert.Equal(724, form.Width)
            Assert.Equal(492, form.Height)
            Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
            Assert.Equal(51, form.ListBox1.Items.Count)
            For i = 0 To form.ListBox1.Items.Count - 1
                ' The first item's key is ListBox1.Items, and later keys add the index, such as
                ' ListBox1.Items1.
                Assert.Equal(resources.GetString("ListBox1.Items" & If(i = 0, "", i.ToString())), form.ListBox1.Items(i))
            Next
        End Using
    End Sub

End Class
