''' <summary>
''' Recounts calories from the 24 calorie boxes on Form1 and shows the total and what is left of the
''' saved daily allowance. Each box is parsed on its own, so a box that cannot be read is left out
''' of the sum without stopping the others. Form1 calls it from each of those boxes' TextChanged
''' handlers and before saving a food record. The figure it writes to TextBox32 then drives that
''' box's over-allowance label.
''' </summary>
Module MdlAddCalories

    ''' <summary>
    ''' Public and module-level, so the last sum can be read after the call. It is reset at the
    ''' start of each count.
    ''' </summary>
    Public total As Long


    ''' <summary>
    ''' Form1 here is VB's default instance of the form, so the boxes read and written belong to
    ''' that instance.
    ''' </summary>
    Public Sub Mdl_Add_Calories()

        ' Reset first; because total is shared, it would otherwise add onto the previous count.
        total = 0

        Try
            Dim TextBox16Value As Integer
            ' An empty or non-numeric box throws FormatException and so adds nothing; so does a
            ' number beyond Integer, which throws OverflowException. The Long total holds the sum
            ' of every box.
            TextBox16Value = Convert.ToInt32(Form1.TextBox16.Text)

            total = total + TextBox16Value

        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox17Value As Integer
            ' Convert.ToInt32 takes whole numbers only, so "12.5" is rejected and adds nothing.
            ' Leading and trailing spaces and a minus sign are accepted, so "-50" lowers the
            ' total.
            TextBox17Value = Convert.ToInt32(Form1.TextBox17.Text)

            total = total + TextBox17Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        ' Every later box repeats the same parse-and-add step, and the order of the boxes does not
        ' change the sum.
        Try
            Dim TextBox18Value As Integer
            TextBox18Value = Convert.ToInt32(Form1.TextBox18.Text)
            total = total + TextBox18Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox19Value As Integer
            TextBox19Value = Convert.ToInt32(Form1.TextBox19.Text)
            total = total + TextBox19Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox20Value As Integer
            TextBox20Value = Convert.ToInt32(Form1.TextBox20.Text)
            total = total + TextBox20Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox21Value As Integer
            TextBox21Value = Convert.ToInt32(Form1.TextBox21.Text)
            total = total + TextBox21Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox22Value As Integer
            TextBox22Value = Convert.ToInt32(Form1.TextBox22.Text)
            total = total + TextBox22Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox23Value As Integer
            TextBox23Value = Convert.ToInt32(Form1.TextBox23.Text)
            total = total + TextBox23Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox24Value As Integer
            TextBox24Value = Convert.ToInt32(Form1.TextBox24.Text)
            total = total + TextBox24Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox25Value As Integer
            TextBox25Value = Convert.ToInt32(Form1.TextBox25.Text)
            total = total + TextBox25Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox26Value As Integer
            TextBox26Value = Convert.ToInt32(Form1.TextBox26.Text)
            total = total + TextBox26Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox29Value As Integer
            TextBox29Value = Convert.ToInt32(Form1.TextBox29.Text)
            total = total + TextBox29Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox28Value As Integer
            TextBox28Value = Convert.ToInt32(Form1.TextBox28.Text)
            total = total + TextBox28Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox27Value As Integer
            TextBox27Value = Convert.ToInt32(Form1.TextBox27.Text)
            total = total + TextBox27Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox41Value As Integer
            TextBox41Value = Convert.ToInt32(Form1.TextBox41.Text)
            total = total + TextBox41Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox39Value As Integer
            TextBox39Value = Convert.ToInt32(Form1.TextBox39.Text)
            total = total + TextBox39Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox34Value As Integer
            TextBox34Value = Convert.ToInt32(Form1.TextBox34.Text)
            total = total + TextBox34Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox36Value As Integer
            TextBox36Value = Convert.ToInt32(Form1.TextBox36.Text)
            total = total + TextBox36Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox61Value As Integer
            TextBox61Value = Convert.ToInt32(Form1.TextBox61.Text)
            total = total + TextBox61Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim textbox59Value As Integer
            textbox59Value = Convert.ToInt32(Form1.TextBox59.Text)
            total = total + textbox59Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox69Value As Integer
            TextBox69Value = Convert.ToInt32(Form1.TextBox69.Text)
            total = total + TextBox69Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox67Value As Integer
            TextBox67Value = Convert.ToInt32(Form1.TextBox67.Text)
            total = total + TextBox67Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox65Value As Integer
            TextBox65Value = Convert.ToInt32(Form1.TextBox65.Text)
            total = total + TextBox65Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        Try
            Dim TextBox63Value As Integer
            TextBox63Value = Convert.ToInt32(Form1.TextBox63.Text)
            total = total + TextBox63Value
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try

        ' The total is shown before the allowance is read, so it updates even when the allowance
        ' cannot be parsed.
        Form1.TextBox30.Text = CStr(total)

        Try
            ' AllowanceValue minus total is worked out as a Long because total is a Long. Only the
            ' allowance itself is limited to Integer.
            Dim AllowanceValue As Integer
            ' If the saved allowance is not numeric or beyond Integer, TextBox32 keeps its previous
            ' value. For example, an allowance of 2000 with a total of 1850 shows 150.
            AllowanceValue = Convert.ToInt32(My.Settings.DailyCalorieAllowance)
            Form1.TextBox32.Text = CStr(AllowanceValue - total)
        Catch ex As FormatException
        Catch ex As OverflowException
        End Try


        ' The allowance box shows the setting's raw text on every count, even when it could not be
        ' parsed above.
        Form1.AllowanceTextBox.Text = My.Settings.DailyCalorieAllowance


    End Sub

End Module
