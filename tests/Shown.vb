''' <summary>
''' Opens Form1 as a user sees it, on the chosen tab: controls of a form that is not shown
''' ignore PerformClick and selection.
''' </summary>
Friend Module Shown
    Function OpenOn(page As Func(Of Form1, TabPage)) As Form1
        Dim form As New Form1()
        form.Show()
        form.TabControl1.SelectedTab = page(form)
        Application.DoEvents()
        Return form
    End Function
End Module
