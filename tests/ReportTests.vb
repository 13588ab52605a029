Public Class ReportTests

    ''' <summary>
    ''' Entering the weight loss report tab shows every weigh-in under the report's headers,
    ''' one saved since the last visit included.
    ''' </summary>
    Public Sub WeightReportShowsTheWeighIns()
        Dim form = MainForm()
        WeighInTests.AddWeighIn(form, #12/20/2026#, "83", "250")
        form.TabControl1.SelectedTab = form.TabPage4

        Dim report = Shown(form.ReportViewer1)
        AreEqual("Date|Weight (kg)|Chest size (cm)|Waist size (cm)|Hip size (cm)|Target Weight", report(0), "headers")
        AreEqual(form.WeighInTableBindingSource.Count + 1, report.Count, "lines")
        AreEqual(#12/20/2026#.ToString("d") & "|83.250|", report.Last().Substring(0, #12/20/2026#.ToString("d").Length + 8), "newest weigh-in")
        form.TabControl1.SelectedTab = form.TabPage2
    End Sub

    ''' <summary>
    ''' Entering the calorie intake report tab shows each day's date, calories consumed and
    ''' allowance, a day saved since the last visit included.
    ''' </summary>
    Public Sub CalorieReportShowsTheDays()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage3
        TypeInto(form.TextBox33, "1900")
        form.TabControl1.SelectedTab = form.TabPage2
        form.BindingNavigatorAddNewItem1.PerformClick()
        PickDate(form.DateTimePicker3, #12/21/2026#)
        TypeInto(form.TextBox16, "700")
        form.ToolStripButton1.PerformClick()
        form.TabControl1.SelectedTab = form.TabPage5

        Dim report = Shown(form.ReportViewer2)
        AreEqual("Date|Calories Consumed|Allowance", report(0), "headers")
        AreEqual(form.FoodTableBindingSource.Count + 1, report.Count, "lines")
        AreEqual(#12/21/2026#.ToString("d") & "|700|1900", report.Last(), "newest day")
        form.TabControl1.SelectedTab = form.TabPage2
    End Sub

    ''' <summary>
    ''' The report as shown: the header line, then a line a row, cells joined by "|".
    ''' </summary>
    Private Shared Function Shown(viewer As Microsoft.Reporting.WinForms.ReportViewer) As List(Of String)
        Dim grid = viewer.Controls.OfType(Of DataGridView)().Single()
        Dim lines As New List(Of String) From {String.Join("|", grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))}
        For Each row As DataGridViewRow In grid.Rows
            lines.Add(String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value))))
        Next
        Return lines
    End Function

End Class
