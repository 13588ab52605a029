''' <summary>
''' Saves two food days and two weigh-ins through the table adapters and deletes Welcome.txt, then
''' opens the main form and checks its title, its tab, the records it loads and shows, and the
''' welcome page in the browser log. A second Form1 is then shown and disposed to check that no
''' further page opens once Welcome.txt exists.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' The window opens on the food tab with both tables filled and their newest records
    ''' shown; the welcome page opens on the first start only.
    ''' </summary>
    Public Sub StartShowsNewestRecordsAndWelcomesOnce()
        ' With Welcome.txt deleted, this start must count as the first, so one welcome page is
        ' expected.
        Dim welcome = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Welcome.txt")
        File.Delete(welcome)
        Dim food As New FoodDataSet
        For Each entry In {"Toast", "Soup"}
            Dim day = food.FoodTable.NewFoodTableRow()
            day.Food1 = entry
            food.FoodTable.AddFoodTableRow(day)
            ' The update runs once per entry and saves the row just added.
            Call New FoodDataSetTableAdapters.FoodTableTableAdapter().Update(food.FoodTable)
        Next
        Dim weighIns As New WeighInsDataSet
        ' 87.5 is added last, so it is the newest weigh-in and the weight TextBox49 should show.
        For Each weight In {88D, 87.5D}
            Dim weighIn = weighIns.WeighInTable.NewWeighInTableRow()
            weighIn._Weight__kg_ = weight
            weighIns.WeighInTable.AddWeighInTableRow(weighIn)
            Call New WeighInsDataSetTableAdapters.WeighInTableTableAdapter().Update(weighIns.WeighInTable)
        Next

        Dim form = MainForm()

        AreEqual("My Diet Diary", form.Text, "window title")
        AreEqual("Daily food intake", form.TabControl1.SelectedTab.Text, "tab shown")
        AreEqual(2, form.FoodTableBindingSource.Count, "days loaded")
        AreEqual("Soup", form.TextBox2.Text, "first food of the day shown")
        AreEqual(2, form.WeighInTableBindingSource.Count, "weigh-ins loaded")
        AreEqual(87.5D, CDec(form.TextBox49.Text), "weight shown")
        ' Single also fails if more than one page was logged.
        AreEqual("http://www.calorie-log.example/Welcome_to_Diet_Diary.html", BrowserLog(1).Single(), "page opened")
        AreEqual(True, File.Exists(welcome), "Welcome.txt created")

        Using secondStart As New Form1
            secondStart.Show()
        End Using
        ' BrowserLog returns as soon as one line exists, so this pause is what gives the second
        ' start time to log a page before the count.
        Threading.Thread.Sleep(1000)
        AreEqual(1, BrowserLog(1).Length, "pages opened by the second start")
    End Sub

End Class
