''' <summary>
''' Totals every calorie box on Form1 and shows what is left of the saved daily allowance.
''' </summary>
Module MdlAddCalories

    ''' <summary>
    ''' Public and shared by all callers. It holds only the last computed total.
    ''' </summary>
    Public total As Int16


    Public Sub Mdl_Add_Calories()

        ' Reset on each call, so the total is always a full recount and never an accumulation
        ' across calls.
        total = 0

        Try
            Dim TextBox16Value As Int16
            ' An empty or non-numeric box throws FormatException and so adds nothing. Each entry
            ' and the running total must fit Int16 (-32768 to 32767). OverflowException is not
            ' caught, so a larger value stops the recount.
            TextBox16Value = Convert.ToInt16(Form1.TextBox16.Text)

            total = total + TextBox16Value

        Catch ex As FormatException
        End Try

        Try
            Dim TextBox17Value As Int16
            TextBox17Value = Convert.ToInt16(Form1.TextBox17.Text)

            total = total + TextBox17Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox18Value As Int16
            TextBox18Value = Convert.ToInt16(Form1.TextBox18.Text)
            total = total + TextBox18Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox19Value As Int16
            TextBox19Value = Convert.ToInt16(Form1.TextBox19.Text)
            total = total + TextBox19Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox20Value As Int16
            TextBox20Value = Convert.ToInt16(Form1.TextBox20.Text)
            total = total + TextBox20Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox21Value As Int16
            TextBox21Value = Convert.ToInt16(Form1.TextBox21.Text)
            total = total + TextBox21Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox22Value As Int16
            TextBox22Value = Convert.ToInt16(Form1.TextBox22.Text)
            total = total + TextBox22Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox23Value As Int16
            TextBox23Value = Convert.ToInt16(Form1.TextBox23.Text)
            total = total + TextBox23Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox24Value As Int16
            TextBox24Value = Convert.ToInt16(Form1.TextBox24.Text)
            total = total + TextBox24Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox25Value As Int16
            TextBox25Value = Convert.ToInt16(Form1.TextBox25.Text)
            total = total + TextBox25Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox26Value As Int16
            TextBox26Value = Convert.ToInt16(Form1.TextBox26.Text)
            total = total + TextBox26Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox29Value As Int16
            TextBox29Value = Convert.ToInt16(Form1.TextBox29.Text)
            total = total + TextBox29Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox28Value As Int16
            TextBox28Value = Convert.ToInt16(Form1.TextBox28.Text)
            total = total + TextBox28Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox27Value As Int16
            TextBox27Value = Convert.ToInt16(Form1.TextBox27.Text)
            total = total + TextBox27Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox41Value As Int16
            TextBox41Value = Convert.ToInt16(Form1.TextBox41.Text)
            total = total + TextBox41Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox39Value As Int16
            TextBox39Value = Convert.ToInt16(Form1.TextBox39.Text)
            total = total + TextBox39Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox34Value As Int16
            TextBox34Value = Convert.ToInt16(Form1.TextBox34.Text)
            total = total + TextBox34Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox36Value As Int16
            TextBox36Value = Convert.ToInt16(Form1.TextBox36.Text)
            total = total + TextBox36Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox61Value As Int16
            TextBox61Value = Convert.ToInt16(Form1.TextBox61.Text)
            total = total + TextBox61Value
        Catch ex As FormatException
        End Try

        Try
            Dim textbox59Value As Int16
            textbox59Value = Convert.ToInt16(Form1.TextBox59.Text)
            total = total + textbox59Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox69Value As Int16
            TextBox69Value = Convert.ToInt16(Form1.TextBox69.Text)
            total = total + TextBox69Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox67Value As Int16
            TextBox67Value = Convert.ToInt16(Form1.TextBox67.Text)
            total = total + TextBox67Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox65Value As Int16
            TextBox65Value = Convert.ToInt16(Form1.TextBox65.Text)
            total = total + TextBox65Value
        Catch ex As FormatException
        End Try

        Try
            Dim TextBox63Value As Int16
            TextBox63Value = Convert.ToInt16(Form1.TextBox63.Text)
            total = total + TextBox63Value
        Catch ex As FormatException
        End Try

        ' Form1 here is the Visual Basic default instance, so only that instance of the form is
        ' updated.
        Form1.TextBox30.Text = CStr(total)

        Try
            Dim AllowanceValue As Int16
            ' If the saved allowance is not numeric, TextBox32 keeps its previous value. For
            ' example, an allowance of 2000 with a total of 1850 shows 150.
            AllowanceValue = Convert.ToInt16(My.Settings.DailyCalorieAllowance)
            Form1.TextBox32.Text = CStr(AllowanceValue - total)
        Catch ex As FormatException
        End Try


        ' The allowance box is refreshed even when the allowance failed to parse.
        Form1.AllowanceTextBox.Text = My.Settings.DailyCalorieAllowance


    End Sub

End Module
