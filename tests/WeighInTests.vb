''' <summary>
''' Enters weigh-ins through AddWeighIn, which adds a record, picks its date, types kilograms and
''' grams and saves. The tests then check the four statistics boxes and the gain or loss label, and
''' read rows back from the database with SavedWeighIns. The tests share one main form and its
''' database: the loss test's 2.5 kg change assumes the 86.5 kg weigh-in is the one before it.
''' </summary>
Public Class WeighInTests

    ''' <summary>
    ''' A weigh-in typed as kilograms and grams fills the statistics against the start and
    ''' target weights when saved, and is stored with its target weight.
    ''' </summary>
    Public Sub WeighInFillsTheStatisticsAndIsStored()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage3
        ' Grams follow the decimal point, so the start weight is 90.0 and the target, 70 and 5, is
        ' 70.5.
        TypeInto(form.TextBox31, "90") : TypeInto(form.TextBox43, "0")
        TypeInto(form.TextBox45, "70") : TypeInto(form.TextBox44, "5")
        AddWeighIn(form, #12/1/2026#, "85", "0")
        AddWeighIn(form, #12/8/2026#, "86", "5")

        ' With 85.0 then 86.5: lost so far 90 − 86.5 = 3.5, left 86.5 − 70.5 = 16, change 85 −
        ' 86.5 = −1.5, a gain.
        AreEqual(3.5D, CDec(form.TextBox54.Text), "weight lost so far")
        AreEqual(86.5D, CDec(form.TextBox55.Text), "current weight")
        AreEqual(16D, CDec(form.TextBox56.Text), "weight left")
        AreEqual(-1.5D, CDec(form.TextBox57.Text), "change since the last weigh-in")
        AreEqual("Weight gain since last weigh in:", form.Label41.Text, "label after a gain")
        AreEqual(Color.Red, form.Label41.ForeColor, "label colour after a gain")

        ' The row read back last is taken as the one just saved.
        Dim stored = SavedWeighIns().Last()
        AreEqual(#12/8/2026#, stored._Date, "date stored")
        AreEqual(86.5D, stored._Weight__kg_, "weight stored")
        AreEqual(70.5D, stored.Target_Weight, "target weight stored")
    End Sub

    ''' <summary>
    ''' A loss, or no change, shows the black "lost" label; moving to another weigh-in clears the
    ''' statistics.
    ''' </summary>
    Public Sub LossIsBlackAndNavigatingClearsTheStatistics()
        Dim form = MainForm()
        AddWeighIn(form, #12/15/2026#, "84", "0")
        ' 86.5 − 84 = 2.5, a positive change, so the lost label shows in black.
        AreEqual(2.5D, CDec(form.TextBox57.Text), "change since the last weigh-in")
        AreEqual("Weight lost since last weigh in:", form.Label41.Text, "label after a loss")
        AreEqual(Color.Black, form.Label41.ForeColor, "label colour after a loss")

        form.BindingNavigatorMovePreviousItem.PerformClick()
        ' The four boxes are joined so that one check proves all of them are empty.
        AreEqual("", form.TextBox54.Text & form.TextBox55.Text & form.TextBox56.Text & form.TextBox57.Text, "statistics")
    End Sub

    ''' <summary>
    ''' A weigh-in without a weight is only saved.
    ''' </summary>
    Public Sub EmptyWeightOnlySaves()
        Dim form = MainForm()
        Dim before = SavedWeighIns().Count
        AddWeighIn(form, #12/16/2026#, "", "")
        AreEqual("", form.TextBox54.Text & form.TextBox55.Text & form.TextBox56.Text & form.TextBox57.Text, "statistics")
        AreEqual(before + 1, SavedWeighIns().Count, "weigh-ins stored")
    End Sub

    ''' <summary>
    ''' The method is shared so ReportTests can reuse it; typing grams after kilograms moves the
    ''' focus, so the kilograms box is left and its text is written before saving.
    ''' </summary>
    Friend Shared Sub AddWeighIn(form As Form1, day As Date, kilograms As String, grams As String)
        form.TabControl1.SelectedTab = form.TabPage1
        form.BindingNavigatorAddNewItem.PerformClick()
        PickDate(form.DateTimePicker1, day)
        TypeInto(form.TextBox50, kilograms)
        TypeInto(form.TextBox51, grams)
        form.WeighInTableBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Shared Function SavedWeighIns() As List(Of WeighInsDataSet.WeighInTableRow)
        Dim weighIns As New WeighInsDataSet
        ' A new data set and adapter read what the database holds, not the form's binding source.
        Call New WeighInsDataSetTableAdapters.WeighInTableTableAdapter().Fill(weighIns.WeighInTable)
        Return weighIns.WeighInTable.Cast(Of WeighInsDataSet.WeighInTableRow)().ToList()
    End Function

End Class
