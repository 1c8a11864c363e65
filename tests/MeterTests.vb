Imports FoodsCaloriesMeter

''' <summary>The calorie meter of f1: the materials, the calculation and its offers, the BMI.</summary>
Public Class MeterTests
    Inherits UiTest

    Private ReadOnly Property Main As f1
        Get
            Return Forms.f1
        End Get
    End Property

    ''' <summary>
    ''' Reads the database into a new dataset, so it shows what f1 saved rather than f1's rows in
    ''' memory.
    ''' </summary>
    Private Shared Function SavedMaterials() As DataTable
        Dim data As New FoodsDataSet1()
        Call New FoodsDataSet1TableAdapters.FoodsTableAdapter().Fill(data.Foods)
        Return data.Foods
    End Function

    ''' <summary>
    ''' Adds one material as a user would: Select opens Form2, Button1 there adds the chosen food,
    ''' then How much is typed and Insert is pressed.
    ''' </summary>
    Private Sub Insert(ByVal food As String, ByVal howMuch As String)
        Press(Main.b1)
        ChooseFood(food)
        Press(Forms.Form2.Button1)
        Main.t1.Text = howMuch
        Press(Main.Button2)
    End Sub

    ''' <summary>Step 1 with two foods of the chart: rice at 200 % and chicken at 150 % of their 100 gr.</summary>
    Private Sub StartWithRiceAndChicken(ByVal materials As String)
        OpenCalorieMeter()
        Main.TextBox9.Text = materials
        Press(Main.Button10)
        ' At 130 calories with 200 % and 165 with 150 %, the two foods give 260 + 247.5 = 507.5.
        Insert("Rice, cooked", "200")
        Insert("Chicken breast, cooked", "150")
    End Sub

    Private Sub SaveLimits(ByVal custom As Boolean, Optional ByVal mincal As String = "", Optional ByVal muxcal As String = "")
        Press(Main.Button4)
        Activate(Forms.Dialog1)
        Forms.Dialog1.RadioButton1.Checked = Not custom
        Forms.Dialog1.RadioButton2.Checked = custom
        Forms.Dialog1.TextBox1.Text = mincal
        Forms.Dialog1.TextBox2.Text = muxcal
        Press(Forms.Dialog1.Button1)
    End Sub

    Private Sub Calculate(ByVal level As String, ByVal hours As String)
        Main.ComboBox1.Text = level
        Main.TextBox1.Text = hours
        Press(Main.Button9)
    End Sub

    ''' <summary>
    ''' Gives the names of the visible controls in argument order, separated by spaces, or "" when
    ''' none is visible; the asserts compare against these strings.
    ''' </summary>
    Private Function Shown(ByVal ParamArray controls() As Control) As String
        Return String.Join(" ", controls.Where(Function(control) control.Visible).Select(Function(control) control.Name))
    End Function

    <Fact>
    Public Sub TheMaterialsListHoldsTheChosenFoodsAndTheirCalories()
        StartWithRiceAndChicken("2")
        Assert.False(Main.Label47.Visible)
        Assert.True(Main.Label39.Visible)
        Assert.True(Main.FoodsDataGridView.Visible)
        Assert.Equal("2", Main.Label10.Text)
        Assert.Equal("507.5", Main.TextBox2.Text)
        Dim saved = SavedMaterials()
        Assert.Equal({"Rice, cooked 200", "Chicken breast, cooked 150"}, saved.Select().Select(Function(row) row("FoodName") & " " & row("How much")))

        ' The list is full: a third material is not added.
        Insert("Apple", "100")
        ' Insert returns early once the list holds as many rows as GO set, so Apple is neither
        ' shown nor saved.
        Assert.Equal(2, SavedMaterials().Rows.Count)

        SelectRow(Main.FoodsBindingSource, "FoodName", "Rice, cooked")
        Press(Main.Button3)
        Assert.Equal("1", Main.Label10.Text)
        ' With rice removed, chicken alone gives 165 × 150 ÷ 100 = 247.5.
        Assert.Equal("247.5", Main.TextBox2.Text)
        Assert.Equal("Chicken breast, cooked", SavedMaterials().Rows.Cast(Of DataRow).Single()("FoodName"))

        ' GO starts a new list.
        Press(Main.Button10)
        Assert.Equal(0, SavedMaterials().Rows.Count)
        ' An empty list sums to 0.
        Assert.Equal("0", Main.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub TheSavedListIsLoadedAtStartWithItsCalories()
        Dim list As New FoodsDataSet1()
        Dim adapter As New FoodsDataSet1TableAdapters.FoodsTableAdapter()
        adapter.Fill(list.Foods)
        For Each row As DataRow In list.Foods.Select()
            row.Delete()
        Next
        ' Nothing in the ID column lets the auto-increment give each row its negative ID; the
        ' Update below deletes the old rows and inserts these.
        list.Foods.Rows.Add(Nothing, "Rice, cooked", 100, "gr", 130, 200)
        list.Foods.Rows.Add(Nothing, "Chicken breast, cooked", 100, "gr", 165, 150)
        adapter.Update(list.Foods)
        ' Showing the form runs its Load handler, which fills the list from the database and shows
        ' its count and calories.
        Main.Show()
        Assert.Equal("2", Main.Label10.Text)
        Assert.Equal("507.5", Main.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub WrongInputShowsTheWarningPanelAndAddsNothing()
        OpenCalorieMeter()
        For Each materials In {"0", "two"}
            Main.TextBox9.Text = materials
            Press(Main.Button10)
            ' "0" fails the range check and "two" fails the parse; both show only Label91 and the
            ' panel, and Button10 stops before it shows Button2.
            Assert.Equal("PictureBox9 PictureBox10 Label91 PictureBox12", Shown(Main.PictureBox9, Main.PictureBox10, Main.Label91, Main.Label13, Main.PictureBox12))
            Assert.False(Main.Button2.Visible)
            Click(Main.PictureBox12)
            Assert.Equal("", Shown(Main.PictureBox9, Main.PictureBox10, Main.Label91, Main.Label13, Main.PictureBox12))
        Next

        Main.TextBox9.Text = "1"
        Press(Main.Button10)
        Main.TextBox12.Text = ""
        ' With no food chosen, Insert warns with Label91.
        Press(Main.Button2)
        Assert.True(Main.Label91.Visible)
        Press(Main.b1)
        ChooseFood("Apple")
        Press(Forms.Form2.Button1)
        ' None of these is a whole number, so each shows Label13, and ShowWarning hides Label91.
        For Each howMuch In {"", "1.5", "half"}
            Main.t1.Text = howMuch
            Press(Main.Button2)
            Assert.True(Main.Label13.Visible)
            Assert.False(Main.Label91.Visible)
        Next
        ' No failed attempt added a row, either to the database or to the list.
        Assert.Equal(0, SavedMaterials().Rows.Count)
        Assert.Equal("0", Main.Label10.Text)
    End Sub

    <Fact>
    Public Sub TheCalculationWeighsTheFoodAgainstTheWorkAndMakesOffers()
        StartWithRiceAndChicken("2")
        SaveLimits(False)

        ' Level 5 for 2 hours: 385 an hour, 770 in all, more than the food's 507.5.
        Calculate("5", "2")
        ' The need exceeds the food, so Label73, Label74 and Label87 show in place of Label67,
        ' Label69 and Label70; Label89 stays hidden until Label90 is clicked.
        Assert.Equal("Label73 Label68 Label74 TextBox10 Label87 Label90 Label71 TextBox11 Label72",
                     Shown(Main.Label67, Main.Label73, Main.Label68, Main.Label69, Main.Label74, Main.TextBox10, Main.Label70, Main.Label87, Main.Label90, Main.Label89, Main.Label71, Main.TextBox11, Main.Label72))
        ' 770 ÷ 507.5 × 100 ≈ 151.7 rounds to 152, and 770 ÷ (130 + 165) × 100 ≈ 261.0 rounds to
        ' 261.
        Assert.Equal("152", Main.TextBox11.Text)
        Assert.Equal("261", Main.TextBox10.Text)
        Click(Main.Label90)
        Assert.True(Main.Label89.Visible)

        ' Level 1 for 1 hour: 105, which the food covers.
        Calculate("1", "1")
        Assert.Equal("Label67 Label68 Label69 TextBox10 Label70 Label90 Label71 TextBox11 Label72",
                     Shown(Main.Label67, Main.Label73, Main.Label68, Main.Label69, Main.Label74, Main.TextBox10, Main.Label70, Main.Label87, Main.Label90, Main.Label89, Main.Label71, Main.TextBox11, Main.Label72))
        ' 105 ÷ 507.5 × 100 ≈ 20.7 gives 21, and 105 ÷ 295 × 100 ≈ 35.6 gives 36.
        Assert.Equal("21", Main.TextBox11.Text)
        Assert.Equal("36", Main.TextBox10.Text)
    End Sub

    <Fact>
    Public Sub CustomLimitsFromDialog1CountAtOnce()
        StartWithRiceAndChicken("2")
        SaveLimits(True, "200", "900")
        Try
            ' Level 5: 200 + 700 × 4 ÷ 9 an hour, 1022.2 for 2 hours.
            Calculate("5", "2")
            ' 1022.2 ÷ 507.5 × 100 ≈ 201.4 gives 201, and 1022.2 ÷ 295 × 100 ≈ 346.52 gives 347.
            Assert.Equal("201", Main.TextBox11.Text)
            Assert.Equal("347", Main.TextBox10.Text)
        Finally
            ' Puts the default limits back even when an assert fails, so later tests compute with
            ' them.
            SaveLimits(False)
        End Try
    End Sub

    <Fact>
    Public Sub NoResultWithoutAllMaterialsOrWithHoursOrLevelNotANumber()
        StartWithRiceAndChicken("3")
        ' Three materials were set but only two inserted, so Calculate refuses.
        Calculate("5", "2")
        Assert.True(Main.Label91.Visible)
        Assert.False(Main.Label73.Visible Or Main.Label67.Visible)

        Insert("Apple", "100")
        Calculate("5", "two")
        Assert.True(Main.Label91.Visible)
        Assert.False(Main.Label73.Visible Or Main.Label67.Visible)
        ' A level that is not a number is refused as well, even with the list full and the hours
        ' valid.
        Calculate("hard", "2")
        Assert.False(Main.Label73.Visible Or Main.Label67.Visible)
        Calculate("5", "2")
        Assert.True(Main.Label73.Visible Or Main.Label67.Visible)
    End Sub

    <Fact>
    Public Sub TheBmiOfTheProfileShowsItsBand()
        OpenCalorieMeter()
        Main.Label41.Text = "1.8"
        ' Height 1.8 squared is 3.24, so 50, 70 and 90 kg give 15.43, 21.6 and 27.78, one in each
        ' band.
        For Each band In {New With {.Weight = "50", .Bmi = "15.43", .Label = "Label78"},
                          New With {.Weight = "70", .Bmi = "21.6", .Label = "Label79"},
                          New With {.Weight = "90", .Bmi = "27.78", .Label = "Label75"}}
            Main.Label42.Text = band.Weight
            Main.CheckBox1.Checked = True
            Assert.Equal(band.Bmi, Main.Label77.Text)
            Assert.Equal("PictureBox8 Label76 Label77 PictureBox11 " & band.Label, Shown(Main.PictureBox8, Main.Label76, Main.Label77, Main.PictureBox11, Main.Label78, Main.Label79, Main.Label75))
            ' Checked raises CheckedChanged only when its value changes, so each pass unchecks the
            ' box before the next pass checks it.
            Main.CheckBox1.Checked = False
            Assert.Equal("", Shown(Main.PictureBox8, Main.Label76, Main.Label77, Main.PictureBox11, Main.Label78, Main.Label79, Main.Label75))
        Next

        Main.CheckBox1.Checked = True
        Click(Main.PictureBox11)
        ' PictureBox11 unchecks the box, whose handler hides the BMI controls.
        Assert.False(Main.PictureBox8.Visible Or Main.Label76.Visible Or Main.Label77.Visible Or Main.Label75.Visible)
    End Sub
End Class
