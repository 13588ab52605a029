Public Class PersonalDetailsTests

    ''' <summary>
    ''' Save Details stores the name, start date, start and target weights and the allowance
    ''' as user settings and says so; settings loaded afresh have them.
    ''' </summary>
    Public Sub SaveDetailsStoresTheSettings()
        Dim form = MainForm()
        form.TabControl1.SelectedTab = form.TabPage3
        TypeInto(form.TextBox38, "Sam")
        PickDate(form.DateTimePicker2, #1/5/2026#)
        TypeInto(form.TextBox31, "95") : TypeInto(form.TextBox43, "2")
        TypeInto(form.TextBox45, "80") : TypeInto(form.TextBox44, "0")
        TypeInto(form.TextBox33, "1800")
        Dim message As String = Nothing
        WhenModalShows(
            Sub(box)
                message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.Close()
            End Sub)
        form.Button3.PerformClick()
        AreEqual("Your details have been saved", message, "message")

        Dim restarted As New My_Diet_Diary.My.MySettings
        AreEqual("Sam", restarted.Username, "name")
        AreEqual(form.DateTimePicker2.Text, restarted.Startdate, "start date")
        AreEqual("95.2", restarted.StartWeightAmalgimated, "start weight")
        AreEqual("80.0", restarted.TargetWeightAmalgimated, "target weight")
        AreEqual("1800", restarted.DailyCalorieAllowance, "allowance")
    End Sub

End Class
