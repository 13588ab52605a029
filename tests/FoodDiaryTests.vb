''' <summary>
''' Drives the food diary tab of the main form through its add, save, navigation and delete buttons,
''' and checks each result against rows that SavedDays reads from the database through a new
''' FoodDataSet and table adapter, not against the form's data. The first test expects the day it
''' saves to be the last row returned, and needs at least two stored days for the next button to
''' reach position 1; after deleting and saving, it expects one row fewer and that RecNo gone. The
''' second expects an empty calorie box to release the focus and to be stored as null.
''' </summary>
Public Class FoodDiaryTests

    ''' <summary>
    ''' A day added with its date, foods and calories is saved, comes back from the database,
    ''' is reached by the navigation buttons and is deleted.
    ''' </summary>
    Public Sub DayIsSavedNavigatedAndDeleted()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage2
        form.BindingNavigatorAddNewItem1.PerformClick()
        PickDate(form.DateTimePicker3, #12/14/2026#)
        AreEqual(form.DateTimePicker3.Text, form.TextBox1.Text, "date copied from the calendar")
        TypeInto(form.TextBox2, "Porridge")
        TypeInto(form.TextBox16, "150")
        form.ToolStripButton1.PerformClick()

        Dim days = SavedDays()
        Dim day = days.Last()
        AreEqual(#12/14/2026#, day._Date, "date saved")
        AreEqual("Porridge", day.Food1, "food saved")
        AreEqual(150D, day.Cal1, "calories saved")
        AreEqual(150D, day.CaloriesConsumed, "day's total saved")

        form.BindingNavigatorMoveFirstItem1.PerformClick()
        AreEqual(0, form.FoodTableBindingSource.Position, "position after first")
        form.BindingNavigatorMoveNextItem1.PerformClick()
        AreEqual(1, form.FoodTableBindingSource.Position, "position after next")
        form.BindingNavigatorMoveLastItem1.PerformClick()
        form.BindingNavigatorMovePreviousItem1.PerformClick()
        AreEqual(days.Count - 2, form.FoodTableBindingSource.Position, "position after last and previous")
        form.BindingNavigatorMoveLastItem1.PerformClick()
        AreEqual("Porridge", form.TextBox2.Text, "food shown on the last day")

        form.BindingNavigatorDeleteItem1.PerformClick()
        form.ToolStripButton1.PerformClick()
        AreEqual(days.Count - 1, SavedDays().Count, "days after deleting")
        AreEqual(False, SavedDays().Any(Function(d) d.RecNo = day.RecNo), "deleted day stored")
    End Sub

    ''' <summary>
    ''' An empty calorie box lets the focus move on, and the day is saved with no value there.
    ''' </summary>
    Public Sub EmptyBoxLetsTheFocusMoveOn()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage2
        form.BindingNavigatorAddNewItem1.PerformClick()
        TypeInto(form.TextBox17, "")
        TypeInto(form.TextBox3, "Apple")
        AreEqual("TextBox3", form.ActiveControl.Name, "box with the focus")
        form.ToolStripButton1.PerformClick()

        Dim day = SavedDays().Last()
        AreEqual("Apple", day.Food2, "food saved")
        AreEqual(True, day.IsCal2Null(), "empty calorie box saved as no value")
    End Sub

    Private Shared Function SavedDays() As List(Of FoodDataSet.FoodTableRow)
        Dim food As New FoodDataSet
        Call New FoodDataSetTableAdapters.FoodTableTableAdapter().Fill(food.FoodTable)
        Return food.FoodTable.Cast(Of FoodDataSet.FoodTableRow)().ToList()
    End Function

End Class
