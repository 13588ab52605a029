' Runs a diet diary window over two data-bound tables, food entries and weigh-ins. Each table is
' edited through a BindingSource and saved by its table adapter. Weights are typed as whole and
' fractional parts in separate boxes, which are joined into one decimal text box. Saving a
' weigh-in also works out the loss so far, the distance to the target and the change since the
' previous record. Calorie boxes recount the total through Mdl_Add_Calories whenever one changes.
' A group of handlers controls how the bindings write, parse and position records, and personal
' details are kept in user settings.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub WeighInTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeighInTableBindingNavigatorSaveItem.Click

        ' Loads the saved target into TextBox52 first, because the toward-target figure below is
        ' read back from that box rather than from the setting.
        TextBox52.Text = My.Settings.TargetWeightAmalgimated
        ' Writes every box into the current record before any figure is computed or saved. The
        ' result of WriteBoxes is not checked here, so a box that fails to write does not stop the
        ' save.
        WriteBoxes(Me.WeighInTableBindingSource.CurrencyManager.Bindings)

        ' TextBox49 is built as whole part, ".", fraction part, so with both part boxes empty it
        ' holds just ".". In that case, or when it is empty, the figures are skipped but the
        ' record is still saved below.
        If TextBox49.Text <> "" AndAlso TextBox49.Text <> "." Then

            'weight lost so far
            Try
                Dim TextBox53Value As Decimal
                ' Weight lost so far is TextBox53 minus the current weight, so 90.0 and 80.5 give
                ' 9.5. Any box here that is not a decimal throws FormatException, which skips
                ' every later figure but not the save.
                TextBox53Value = Convert.ToDecimal(TextBox53.Text)

                Dim TextBox49Value As Decimal
                TextBox49Value = Convert.ToDecimal(TextBox49.Text)

                Dim weightLostSoFarValue As Double
                weightLostSoFarValue = TextBox53Value - TextBox49Value
                TextBox54.Text = weightLostSoFarValue

                ' TextBox55 repeats the current weight as a plain number.
                TextBox55.Text = TextBox49Value

                ' toward target
                Dim TextBox52Value As Decimal
                TextBox52Value = Convert.ToDecimal(TextBox52.Text)

                Dim currentWeightValue As Decimal
                currentWeightValue = Convert.ToDecimal(TextBox49.Text)

                ' Distance to target is the current weight minus the target, so 80.5 against 75
                ' shows 5.5. A negative result means the target has been passed.
                TextBox56.Text = currentWeightValue - TextBox52Value

                'change since the last weigh-in
                Dim currentPosition As Integer
                ' Steps the source one record back, reads TextBox49 there as the previous weight,
                ' then restores the position so that Validate, EndEdit and Update below act on the
                ' record being saved.
                currentPosition = WeighInTableBindingSource.Position
                WeighInTableBindingSource.Position -= 1

                Dim previousWeight As Decimal
                previousWeight = Convert.ToDecimal(TextBox49.Text)
                WeighInTableBindingSource.Position = currentPosition

                Dim weightChangeSinceLastWeighIn As Decimal
                ' Previous minus current: 81.0 then 80.5 gives 0.5, shown as a loss; 80.0 then
                ' 80.5 gives -0.5, shown as a gain.
                weightChangeSinceLastWeighIn = previousWeight - currentWeightValue

                TextBox57.Text = weightChangeSinceLastWeighIn

                If TextBox57.Text = "" Then Exit Try
                Dim weightChangeSinceLastWeighInValue As Decimal
                weightChangeSinceLastWeighInValue = Convert.ToDecimal(TextBox57.Text)

                ' A negative change turns the label red and words it as a gain. Zero or more keeps
                ' it black and worded as a loss.
                If weightChangeSinceLastWeighInValue < 0 Then
                    Label41.ForeColor = Color.Red
                Else
                    Label41.ForeColor = Color.Black
                End If


                If weightChangeSinceLastWeighInValue < 0 Then
                    Label41.Text = "Weight gain since last weigh in:"
                Else
                    Label41.Text = "Weight lost since last weigh in:"
                End If

            Catch ex As FormatException
            End Try

        End If

        ' EndEdit commits the row's pending edit into the DataTable, and Update then sends the
        ' table's changed rows to the database. Calling Update first would leave that pending edit
        ' out.
        Me.Validate()
        Me.WeighInTableBindingSource.EndEdit()
        Me.WeighInTableTableAdapter.Update(Me.WeighInsDataSet.WeighInTable)

    End Sub




    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before the reports refresh and the navigators move, so those act
        ' on loaded rows.
        Me.FoodTableTableAdapter.Fill(Me.FoodDataSet.FoodTable)
        Me.WeighInTableTableAdapter.Fill(Me.WeighInsDataSet.WeighInTable)

        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()

        ' PerformClick raises Click as a user click would, so the weigh-in navigator's clearing
        ' handler also runs. Both sources end on their last record.
        BindingNavigatorMoveLastItem.PerformClick()
        BindingNavigatorMoveLastItem1.PerformClick()

        ' An empty Welcome.txt in the program folder marks that the welcome page has been opened.
        ' While the file exists, the page is not opened again at start-up.
        Dim path As String = System.AppDomain.CurrentDomain.BaseDirectory & "\Welcome.txt"

        If File.Exists(path) = False Then
            Process.Start("IExplore.exe", "http://www.calorie-log.example/Welcome_to_Diet_Diary.html")

            ' Creating and closing the writer leaves an empty file; only its existence is ever
            ' checked.
            Dim sw1 As StreamWriter = New StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "\Welcome.txt")
            sw1.Close()
        End If

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Recounts the calories first, so the total boxes hold current figures when the boxes are
        ' written into the food record.
        Mdl_Add_Calories()
        Me.Validate()
        WriteBoxes(Me.FoodTableBindingSource.CurrencyManager.Bindings)
        Me.FoodTableBindingSource.EndEdit()
        Me.FoodTableTableAdapter.Update(Me.FoodDataSet.FoodTable)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' TextBox46 and TextBox47 hold weights joined from their part boxes. They are stored as
        ' entered, without checking that they are numbers, and the save handler later reads the
        ' target back.
        My.Settings.TargetWeightAmalgimated = TextBox46.Text
        My.Settings.StartWeightAmalgimated = TextBox47.Text

        My.Settings.Username = TextBox38.Text
        My.Settings.Startdate = TextBox37.Text

        ' Save persists the user settings so that they are there on the next run.
        My.Settings.Save()

        MsgBox("Your details have been saved")

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click
    End Sub

    ''' <summary>
    ''' Clicking a part box empties it for fresh input, and its TextChanged handler then rebuilds
    ''' the joined weight.
    ''' </summary>
    Private Sub TextBox50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.Click
        TextBox50.Text = ""
    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        ' Joins the whole and fractional parts: "80" and "5" give "80.5", and an empty part leaves
        ' "80." or ".5".
        TextBox49.Text = TextBox50.Text & "." & TextBox51.Text
    End Sub

    Private Sub TextBox51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.Click
        TextBox51.Text = ""
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        TextBox49.Text = TextBox50.Text & "." & TextBox51.Text
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged

    End Sub

    ''' <summary>
    ''' Clears the computed figures and the weight part boxes when moving, so figures computed for
    ''' one record are not shown beside another. They are worked out again only on save.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        TextBox54.Text = ""
        TextBox55.Text = ""
        TextBox56.Text = ""
        TextBox57.Text = ""
        TextBox50.Text = ""
        TextBox51.Text = ""
    End Sub

    ''' <summary>
    ''' Same clearing as the other navigator buttons.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        TextBox54.Text = ""
        TextBox55.Text = ""
        TextBox56.Text = ""
        TextBox57.Text = ""
        TextBox50.Text = ""
        TextBox51.Text = ""
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        TextBox54.Text = ""
        TextBox55.Text = ""
        TextBox56.Text = ""
        TextBox57.Text = ""
        TextBox50.Text = ""
        TextBox51.Text = ""
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        TextBox54.Text = ""
        TextBox55.Text = ""
        TextBox56.Text = ""
        TextBox57.Text = ""
        TextBox50.Text = ""
        TextBox51.Text = ""
    End Sub

    ''' <summary>
    ''' Empty boxes are written to their records as DBNull, as .NET's bindings write them. Mono's
    ''' refuse empty text for a number or a date and keep the focus in the box.
    ''' </summary>
    Private Sub Bindings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each source In {FoodTableBindingSource, WeighInTableBindingSource}
            For Each box As Binding In source.CurrencyManager.Bindings
                AddHandler box.Parse, AddressOf EmptyBox_Parse
            Next
        Next
    End Sub

    Private Sub EmptyBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' In VB, Nothing compares equal to "", so a null value is also written as DBNull.
        If CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Writes the boxes into the current record, as .NET's Validate and EndEdit do before a record
    ''' is saved or left. Mono's write only a box that loses the focus, so a date picked from the
    ''' calendar or a recounted total would be lost. Text that is no number stays out of the record,
    ''' and False is returned.
    ''' </summary>
    Private Function WriteBoxes(ByVal boxes As BindingsCollection) As Boolean
        ' Starts True and turns False when any box's write throws ArgumentException. The loop
        ' carries on, so every other box is still written.
        WriteBoxes = True
        For Each box As Binding In boxes
            Try
                box.WriteValue()
            Catch ex As ArgumentException
                WriteBoxes = False
            End Try
        Next
    End Function

    ''' <summary>
    ''' Only the box with the focus can keep the window open, as on .NET. Mono's close validates every
    ''' box, so a read-only box that the code fills with text its column cannot take kept it open.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled only when the focused control has a binding that failed to write.
        ' With no focused control, or when all of its bindings write, the window closes.
        e.Cancel = ActiveControl IsNot Nothing AndAlso Not WriteBoxes(ActiveControl.DataBindings)
    End Sub

    ''' <summary>
    ''' Makes a record added by either navigator's Add button the current one, so that the boxes show
    ''' it. Mono's BindingSource.AddNew leaves the position where it was.
    ''' </summary>
    Private Sub BindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FoodTableBindingSource.ListChanged, WeighInTableBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            ' NewIndex is the index of the added row, so moving there shows the new empty record.
            CType(sender, BindingSource).Position = e.NewIndex
        End If
    End Sub

    ''' <summary>
    ''' Same clearing as the move buttons, so a new record starts without the previous record's
    ''' figures.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        TextBox54.Text = ""
        TextBox55.Text = ""
        TextBox56.Text = ""
        TextBox57.Text = ""
        TextBox50.Text = ""
        TextBox51.Text = ""
    End Sub

    Private Sub TextBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.Click
        TextBox45.Text = ""
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        ' Same joining for the value saved as the target weight: TextBox45 is the whole part and
        ' TextBox44 the fraction.
        TextBox46.Text = TextBox45.Text & "." & TextBox44.Text
    End Sub

    Private Sub TextBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.Click
        TextBox44.Text = ""
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        TextBox46.Text = TextBox45.Text & "." & TextBox44.Text
    End Sub

    Private Sub TextBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.Click
        TextBox31.Text = ""
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        ' Same joining for the value saved as the start weight, from TextBox31 and TextBox43.
        TextBox47.Text = TextBox31.Text & "." & TextBox43.Text
    End Sub

    Private Sub TextBox43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.Click
        TextBox43.Text = ""
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        TextBox47.Text = TextBox31.Text & "." & TextBox43.Text
    End Sub



    Private Sub DateTimePicker1_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp
        ' Copies the picked date as text into TextBox48, where WriteBoxes can carry it into the
        ' record on save.
        TextBox48.Text = DateTimePicker1.Text

    End Sub

    Private Sub DateTimePicker2_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.CloseUp
        TextBox37.Text = DateTimePicker2.Text

    End Sub

    ''' <summary>
    ''' Mono's DateTimePicker never raises CloseUp. Its calendar hands the focus back to the picker
    ''' when it closes, so the first focus after a drop-down is taken as the close.
    ''' </summary>
    Private droppedDownPicker As DateTimePicker

    ''' <summary>
    ''' Remembers which picker opened its calendar. Only one can be pending, so a later drop-down
    ''' replaces it.
    ''' </summary>
    Private Sub DateTimePicker_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.DropDown, DateTimePicker2.DropDown, DateTimePicker3.DropDown
        droppedDownPicker = CType(sender, DateTimePicker)
    End Sub

    Private Sub DateTimePicker_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus, DateTimePicker2.GotFocus, DateTimePicker3.GotFocus
        ' Focus on any other picker, or on this one without a drop-down, is ignored.
        If sender IsNot droppedDownPicker Then Exit Sub
        ' Cleared before the close-up runs, so later focus on the same picker does not copy its
        ' text again.
        droppedDownPicker = Nothing
        If sender Is DateTimePicker1 Then DateTimePicker1_CloseUp(sender, e)
        If sender Is DateTimePicker2 Then DateTimePicker2_CloseUp(sender, e)
        If sender Is DateTimePicker3 Then DateTimePicker3_CloseUp(sender, e)
    End Sub

    Private Sub TabPage4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Enter
        ' Refreshes the report each time its tab is entered, so it is rebuilt on every visit.
        ReportViewer1.RefreshReport()

    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged

        ' Each calorie box recounts the whole total on every change instead of adjusting it, so
        ' cleared or edited boxes are reflected.
        Mdl_Add_Calories()


    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        Mdl_Add_Calories()
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged

        Mdl_Add_Calories()

    End Sub



    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged

        Mdl_Add_Calories()

    End Sub

    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        Mdl_Add_Calories()
    End Sub

    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        Mdl_Add_Calories()
    End Sub

    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        Mdl_Add_Calories()
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        Mdl_Add_Calories()
    End Sub


    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged

        ' TextBox32 is filled by Mdl_Add_Calories with allowance minus total. When it is empty,
        ' the label stays as it was.
        If TextBox32.Text = "" Then Exit Sub

        Dim TextBox32Value As Decimal
        TextBox32Value = Convert.ToDecimal(TextBox32.Text)

        ' An allowance of 2000 with a total of 2100 gives -100, so the label turns red and reads
        ' as over. Zero counts as within the allowance.
        If TextBox32Value < 0 Then
            Label5.ForeColor = Color.Red
        Else
            Label5.ForeColor = Color.Black
        End If

        If TextBox32Value < 0 Then
            Label5.Text = "You are over your personal allowance!:"
        Else
            Label5.Text = "Calories Left from your personal allowance:"
        End If

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub TabPage5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Enter
        ' Same refresh-on-entry for the second report.
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub DateTimePicker3_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker3.CloseUp
        TextBox1.Text = DateTimePicker3.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens a web page by starting the browser with the address as its argument.
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Calorie_Look_up.html")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Convert_to_kgs_from_lbs.html")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens the same page as Button6.
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Convert_to_kgs_from_lbs.html")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Your_Ideal_weight.html")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start("IExplore.exe", "http://www.calorie-log.example/How_many_calories_am_I_allowed_.html")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Help_and_support.html")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shows the About dialog modally. Two other menu items do the same.
        Dialog_About.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Dialog_About.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Opens the same help page as the Help menu item.
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Help_and_support.html")
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Process.Start("IExplore.exe", "http://www.calorie-log.example/Help_and_support.html")
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dialog_About.ShowDialog()
    End Sub
End Class
