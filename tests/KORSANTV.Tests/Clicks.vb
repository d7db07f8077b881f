''' <summary>
''' Does what a mouse click does to Form1's controls: the program reads the selected row in its
''' Click handlers, so a row is selected first and then the control's Click is raised.
''' </summary>
Module Clicks

    Sub ClickRow(ByVal list As ListBox, ByVal row As String)
        list.SelectedItem = row
        Assert.Equal(row, list.Text)
        RaiseClick(list)
    End Sub

    Sub RaiseClick(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

End Module
