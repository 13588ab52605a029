''' <summary>
''' For each of three tab pages, selects the page and clicks the menu item paired with it; the
''' callback given to WhenModalShows records the dialog's title and clicks its OK button, and the
''' test then expects that title and a hidden default Dialog_About instance.
''' </summary>
Public Class AboutTests

    ''' <summary>
    ''' Each of the three About items opens the About dialog, and OK closes it.
    ''' </summary>
    Public Sub AboutItemsOpenTheDialog()
        Dim form = MainForm()
        For Each item In {(form.TabPage2, form.AboutToolStripMenuItem), (form.TabPage1, form.ToolStripMenuItem2), (form.TabPage3, form.ToolStripMenuItem4)}
            form.TabControl1.SelectedTab = item.Item1
            Dim title As String = Nothing
            WhenModalShows(
                Sub(dialog)
                    title = dialog.Text
                    CType(dialog, Dialog_About).OK_Button.PerformClick()
                End Sub)
            item.Item2.PerformClick()
            AreEqual("About My Diet Diary", title, item.Item2.Name & " opened the About dialog")
            AreEqual(False, My_Diet_Diary.My.MyProject.Forms.Dialog_About.Visible, item.Item2.Name & " dialog closed")
        Next
    End Sub

End Class
