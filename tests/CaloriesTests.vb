Public Class CaloriesTests

    ''' <summary>
    ''' Every calorie box recounts the day against the saved allowance; below zero the label
    ''' turns red, and text that is no number adds nothing.
    ''' </summary>
    Public Sub CalorieBoxesRecountTheDay()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage3
        TypeInto(form.TextBox33, "2000")
        form.TabControl1.SelectedTab = form.TabPage2
        form.BindingNavigatorAddNewItem1.PerformClick()

        TypeInto(form.TextBox16, "1500")
        TypeInto(form.TextBox17, "a lot")
        TypeInto(form.TextBox63, "600")
        AreEqual("2100", form.TextBox30.Text, "calories consumed")
        AreEqual("-100", form.TextBox32.Text, "calories left")
        AreEqual("2000", form.AllowanceTextBox.Text, "allowance")
        AreEqual("You are over your personal allowance!:", form.Label5.Text, "label over the allowance")
        AreEqual(Color.Red, form.Label5.ForeColor, "label colour over the allowance")

        TypeInto(form.TextBox63, "100")
        AreEqual("1600", form.TextBox30.Text, "calories consumed")
        AreEqual("400", form.TextBox32.Text, "calories left")
        AreEqual("Calories Left from your personal allowance:", form.Label5.Text, "label within the allowance")
        AreEqual(Color.Black, form.Label5.ForeColor, "label colour within the allowance")

        ' A box past Short, and a day past it in sum, still recount; a number past Integer adds nothing.
        TypeInto(form.TextBox17, "40000")
        AreEqual("41600", form.TextBox30.Text, "calories consumed past Short")
        AreEqual("-39600", form.TextBox32.Text, "calories left past Short")
        TypeInto(form.TextBox18, "99999999999")
        AreEqual("41600", form.TextBox30.Text, "calories consumed with a number past Integer")
        form.FoodTableBindingSource.CancelEdit()

        ' An allowance that is no number is shown as it is, and that box does not keep the window open.
        form.TabControl1.SelectedTab = form.TabPage3
        TypeInto(form.TextBox33, "lots")
        form.TabControl1.SelectedTab = form.TabPage2
        TypeInto(form.TextBox16, "100")
        AreEqual("lots", form.AllowanceTextBox.Text, "allowance that is no number")
        My_Diet_Diary.My.MySettings.Default.DailyCalorieAllowance = "2000"
        form.Close()
        AreEqual(True, form.IsDisposed, "window closed")
    End Sub

End Class
