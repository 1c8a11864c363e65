Imports FoodsCaloriesMeter

''' <summary>The windows that f1 opens and what they save, read back from the database files.</summary>
Public Class WindowTests
    Inherits UiTest

    ''' <summary>
    ''' Reads FOODCA afresh through a new adapter, so the assertions see what was written to the
    ''' database and not the rows the window holds in memory.
    ''' </summary>
    Private Shared Function Chart() As CadatabaseDataSet1.FOODCADataTable
        Dim data As New CadatabaseDataSet1()
        Call New CadatabaseDataSet1TableAdapters.FOODCATableAdapter().Fill(data.FOODCA)
        Return data.FOODCA
    End Function

    ''' <summary>
    ''' Same fresh read for the favourites table, so comparing the count before and after an action
    ''' shows whether a row was really inserted.
    ''' </summary>
    Private Shared Function Favourites() As FaiCaDataSet.Tab1DataTable
        Dim data As New FaiCaDataSet()
        Call New FaiCaDataSetTableAdapters.Tab1TableAdapter().Fill(data.Tab1)
        Return data.Tab1
    End Function

    ''' <summary>
    ''' Fresh read of the profile table; tests look rows up with Last, which still works when
    ''' several rows share a name and reads the one filled last.
    ''' </summary>
    Private Shared Function Profiles() As ProfileDataSet.profileDataTable
        Dim data As New ProfileDataSet()
        Call New ProfileDataSetTableAdapters.profileTableAdapter().Fill(data.profile)
        Return data.profile
    End Function

    ''' <summary>
    ''' Returns the first row of mssystem, so it throws if that table is empty.
    ''' </summary>
    Friend Shared Function Limits() As DataRow
        Dim data As New mysystemDataSet()
        Call New mysystemDataSetTableAdapters.mssystemTableAdapter().Fill(data.mssystem)
        Return data.mssystem.Rows(0)
    End Function

    ''' <summary>mincal, muxcal and defy as mysystem.db holds them.</summary>
    Private Shared Function SavedLimits() As String
        ' Skip(1) drops the first column and joins the rest with spaces; a row whose later values
        ' are 200, 900 and 1 gives "200 900 1".
        Return String.Join(" ", Limits().ItemArray.Skip(1))
    End Function

    <Fact>
    Public Sub TheChartFromTheMenuIsForBrowsingAndItsSavedEditsStay()
        Forms.f1.Show()
        ' Opened this way, the chart is expected to hide Button1, Button2 and ToolStripButton2,
        ' which the selection path below expects visible.
        Click(Forms.f1.l2)
        Dim form2 = Forms.Form2
        Assert.True(form2.Visible)
        Assert.False(form2.Button1.Visible)
        Assert.False(form2.Button2.Visible)
        Assert.False(form2.ToolStripButton2.Visible)
        Dim rows = form2.CadatabaseDataSet1.FOODCA.Count

        ' AddNew then MoveLast puts the new row under the bound text boxes, so each Type below
        ' writes into that row.
        Press(form2.BindingNavigatorAddNewItem)
        Press(form2.BindingNavigatorMoveLastItem)
        Type(form2.FoodnameTextBox, "Test kiwi")
        Type(form2.UnitTextBox, "100")
        Type(form2.Unit_suffixTextBox, "gr")
        Type(form2.CalorieTextBox, "61")
        Press(form2.FOODCABindingNavigatorSaveItem)
        ChooseFood("Apple")
        Type(form2.CalorieTextBox, "53")
        Press(form2.FOODCABindingNavigatorSaveItem)
        ChooseFood("Cola")
        ' One row added and one deleted leaves the count unchanged: rows + 1 - 1, which is why the
        ' saved count is compared with the count taken before any edit.
        Press(form2.BindingNavigatorDeleteItem)
        Press(form2.FOODCABindingNavigatorSaveItem)

        Dim saved = Chart()
        Assert.Equal(rows, saved.Count)
        ' Single requires exactly one row with that name in the saved table.
        Assert.Equal(61.0, saved.Single(Function(row) row.foodname = "Test kiwi").Calorie)
        Assert.Equal(53.0, saved.Single(Function(row) row.foodname = "Apple").Calorie)
        Assert.DoesNotContain("Cola", saved.Select(Function(row) row.foodname))
    End Sub

    <Fact>
    Public Sub SelectChoosesAFoodOfTheChartForStepOne()
        OpenCalorieMeter()
        Press(Forms.f1.Button10)
        ' From the calorie meter the same Form2 is expected to show its three selection buttons.
        Press(Forms.f1.b1)
        Dim form2 = Forms.Form2
        Assert.True(form2.Visible)
        Assert.True(form2.Button1.Visible)
        Assert.True(form2.Button2.Visible)
        Assert.True(form2.ToolStripButton2.Visible)

        ChooseFood("Rice, cooked")
        ' Button1 is expected to hide the chart and copy the chosen row's name, unit and calorie
        ' into f1; t1 is expected to read "100" here but "0" on the favourites path.
        Press(form2.Button1)
        Assert.False(form2.Visible)
        Assert.Equal("Rice, cooked", Forms.f1.TextBox12.Text)
        Assert.Equal("100", Forms.f1.la3.Text)
        Assert.Equal("gr", Forms.f1.UnitTextBox.Text)
        Assert.Equal("130", Forms.f1.Label51.Text)
        Assert.Equal("100", Forms.f1.t1.Text)

        ' The chart was hidden, not closed, so b1 shows the same instance again, and Button2 is
        ' expected to dispose it.
        Press(Forms.f1.b1)
        Assert.True(form2.Visible)
        Press(form2.Button2)
        Assert.True(form2.IsDisposed)
    End Sub

    <Fact>
    Public Sub FavouritesAreAddedFromTheChartKeptAndChosenForStepOne()
        OpenCalorieMeter()
        Press(Forms.f1.Button10)
        Press(Forms.f1.b1)
        Dim form2 = Forms.Form2
        Dim before = Favourites().Count
        ChooseFood("Banana")
        ' ToolStripButton1 is expected to insert the current chart row into the favourites and
        ' open Dialog2.
        Press(form2.ToolStripButton1)
        Dim dialog2 = Forms.Dialog2
        Assert.True(dialog2.Visible)
        Assert.Contains("Banana", dialog2.FaiCaDataSet.Tab1.Select(Function(row) row.Food_name))
        Assert.Equal(before + 1, Favourites().Count)

        ' A calorie that is not a number adds nothing.
        form2.CalorieTextBox.Text = "a lot"
        ' The calorie text is changed directly, not through Type, yet the count staying at before
        ' + 1 shows the non-numeric value blocked the insert.
        Press(form2.ToolStripButton1)
        Assert.Equal(before + 1, Favourites().Count)
        form2.CalorieTextBox.Text = "89"

        ' Favourites edited in their window and saved stay.
        SelectRow(dialog2.Tab1BindingSource, "Food name", "Banana")
        ' Last reads the final Banana row, so the check still holds if earlier rows with that name
        ' exist.
        Type(dialog2.CaloriesTextBox, "90")
        Press(dialog2.Tab1BindingNavigatorSaveItem)
        Assert.Equal(90.0, Favourites().Last(Function(row) row.Food_name = "Banana").Calories)
        dialog2.Close()

        Press(form2.ToolStripButton2)
        dialog2 = Forms.Dialog2
        Assert.True(dialog2.Visible)
        Assert.True(dialog2.Button1.Visible)
        SelectRow(dialog2.Tab1BindingSource, "Food name", "Banana")
        ' Choosing a favourite is expected to fill f1 with the edited calorie of 90 and to dispose
        ' both Dialog2 and the chart.
        Press(dialog2.Button1)
        Assert.Equal("Banana", Forms.f1.TextBox12.Text)
        Assert.Equal("100", Forms.f1.la3.Text)
        Assert.Equal("gr", Forms.f1.UnitTextBox.Text)
        Assert.Equal("90", Forms.f1.Label51.Text)
        Assert.Equal("0", Forms.f1.t1.Text)
        Assert.True(dialog2.IsDisposed)
        Assert.True(form2.IsDisposed)
    End Sub

    <Fact>
    Public Sub AProfileSavedAndSelectedGoesToStepThree()
        OpenCalorieMeter()
        Press(Forms.f1.Button1)
        Dim profile = Forms.Profile
        Assert.True(profile.Visible)
        Press(profile.BindingNavigatorAddNewItem)
        Press(profile.BindingNavigatorMoveLastItem)
        Type(profile.Full_NameTextBox, "Test Ann")
        Type(profile.HeightTextBox, "1.8")
        Type(profile.WeightTextBox, "55")
        Press(profile.ProfileBindingNavigatorSaveItem)
        ' Button1 is expected to close Profile and pass the saved name, height and weight to f1's
        ' labels.
        Press(profile.Button1)

        Assert.True(profile.IsDisposed)
        Assert.Equal("Test Ann", Forms.f1.Label40.Text)
        Assert.Equal("1.8", Forms.f1.Label41.Text)
        Assert.Equal("55", Forms.f1.Label42.Text)
        Assert.Equal(Color.Green, Forms.f1.Label42.ForeColor)
        Assert.Equal(55.0, Profiles().Last(Function(row) row.Full_Name = "Test Ann").weight)

        ' Read back by a fresh Fill, the height is as saved, and the row is saved again with an edit.
        Press(Forms.f1.Button1)
        profile = Forms.Profile
        SelectRow(profile.ProfileBindingSource, "Full Name", "Test Ann")
        Assert.Equal("1.8", profile.HeightTextBox.Text)
        ' Setting age on Current edits the row without a text box; the array check then shows the
        ' height survived a second save unchanged.
        profile.ProfileBindingSource.Current("age") = 41
        Press(profile.ProfileBindingNavigatorSaveItem)
        Dim ann = Profiles().Last(Function(row) row.Full_Name = "Test Ann")
        Assert.Equal({1.8, 41.0}, {ann.Height, ann.age})
    End Sub

    <Fact>
    Public Sub CustomShowsAndSavesTheCalorieLimits()
        OpenCalorieMeter()
        Press(Forms.f1.Button4)
        Dim dialog1 = Forms.Dialog1
        ' Activate waits for the dialog's Activated event before TextBox1 is read, and the box is
        ' expected to show the stored mincal.
        Activate(dialog1)
        Assert.Equal(Limits()("mincal").ToString(), dialog1.TextBox1.Text)
        dialog1.RadioButton2.Checked = True
        dialog1.TextBox1.Text = "200"
        dialog1.TextBox2.Text = "900"
        ' With RadioButton2 checked, Button1 is expected to save both text boxes and dispose the
        ' dialog.
        Press(dialog1.Button1)
        Assert.True(dialog1.IsDisposed)
        Assert.Equal("200 900 1", SavedLimits())

        ' Custom values that are not numbers save nothing: a message says so and the dialog stays.
        Press(Forms.f1.Button4)
        dialog1 = Forms.Dialog1
        Activate(dialog1)
        ' The reopened dialog is expected to show the 900 saved above.
        Assert.Equal("900", dialog1.TextBox2.Text)
        dialog1.RadioButton2.Checked = True
        dialog1.TextBox1.Text = "low"
        ' MessageShownBy closes the modal box and returns its title and text, so the test
        ' continues with the dialog still open.
        Assert.Contains("number", MessageShownBy(Sub() Press(dialog1.Button1)))
        Assert.False(dialog1.IsDisposed)
        Assert.Equal("200 900 1", SavedLimits())

        ' The dialog still open, Default Values saves the defaults.
        dialog1.RadioButton1.Checked = True
        ' With TextBox1 still holding "low", RadioButton1 is expected to save "105 735 0" and
        ' ignore the text boxes.
        Press(dialog1.Button1)
        Assert.Equal("105 735 0", SavedLimits())
    End Sub
End Class
