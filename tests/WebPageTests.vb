''' <summary>
''' Clicks each web page button and Help menu item from the tab it sits on, and checks that the
''' browser log gains exactly the page expected for that click.
''' </summary>
Public Class WebPageTests

    ''' <summary>
    ''' Each web page button and Help item opens its own page in the browser.
    ''' </summary>
    Public Sub ButtonsAndHelpItemsOpenTheirPages()
        Dim form = MainForm()
        ' Each entry holds the tab to select, the click, and the page name that follows the site
        ' address; Button5 and Button6 open the same page from different tabs.
        Dim pages = {
            (form.TabPage2, Sub() form.Button1.PerformClick(), "Calorie_Look_up.html"),
            (form.TabPage1, Sub() form.Button6.PerformClick(), "Convert_to_kgs_from_lbs.html"),
            (form.TabPage3, Sub() form.Button5.PerformClick(), "Convert_to_kgs_from_lbs.html"),
            (form.TabPage3, Sub() form.Button2.PerformClick(), "Your_Ideal_weight.html"),
            (form.TabPage3, Sub() form.Button4.PerformClick(), "How_many_calories_am_I_allowed_.html"),
            (form.TabPage2, Sub() form.HelpToolStripMenuItem.PerformClick(), "Help_and_support.html"),
            (form.TabPage1, Sub() form.ToolStripMenuItem1.PerformClick(), "Help_and_support.html"),
            (form.TabPage3, Sub() form.ToolStripMenuItem3.PerformClick(), "Help_and_support.html")}
        For Each page In pages
            form.TabControl1.SelectedTab = page.Item1
            ' Lines already logged are counted first, so the entry at that index is the one this
            ' click added; if none arrives within the wait, ElementAtOrDefault gives Nothing and
            ' the check fails.
            Dim opened = BrowserLog(0).Length
            page.Item2()
            AreEqual("http://www.calorie-log.example/" & page.Item3, BrowserLog(opened + 1).ElementAtOrDefault(opened), "page opened")
        Next
    End Sub

End Class
