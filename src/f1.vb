''' <summary>
''' Runs the calorie meter: a list of food materials kept in FoodsDataSet1.Foods, saved to its
''' database after every change and weighed against the calories a work level needs. Load fills
''' Foods, the mssystem limits and num1, then ShowMaterials shows the row count and the FoodCalories
''' total. Button10 (GO) sets materials, the size the list must reach, and empties the list. Button2
''' adds one row per click until the list reaches that size, Button3 removes the current row, and
''' Button9 calculates only on a full list. The other handlers switch controls on and off, open
''' Form2, Profile or Dialog1, or show help or a web page.
''' </summary>
Public Class f1

    ' The number of materials given at GO; the Calorie Meter starts with one, as TextBox9 does.
    Private materials As Integer = 1

    ''' <summary>
    ''' Foods must be filled before ShowMaterials reads it; each Fill clears its table first.
    ''' </summary>
    Private Sub f1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FoodsTableAdapter.Fill(Me.FoodsDataSet1.Foods)
        Me.MssystemTableAdapter.Fill(Me.MysystemDataSet.mssystem)
        Me.Num1TableAdapter.Fill(Me.IsorNoDataSet.num1)
        Call ShowMaterials()
    End Sub

    Private Sub SetVisible(ByVal visible As Boolean, ByVal ParamArray controls() As Control)
        For Each item As Control In controls
            item.Visible = visible
        Next
    End Sub

    ' The chart opens to choose a food for step 1 or, from the menu, only to browse and edit it.
    Private Sub ShowChart(ByVal choosing As Boolean)
        Form2.Button1.Visible = choosing
        Form2.Button2.Visible = choosing
        Form2.ToolStripButton2.Visible = choosing
        ' Add and OK share one place on Form2: Add, which chooses, stays in front.
        If choosing Then Form2.Button1.BringToFront()
        Form2.Show()
    End Sub

    Private Sub l2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l2.Click, p3.Click
        Call ShowChart(False)
    End Sub

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        Call ShowChart(True)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Profile.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dialog1.Show()
    End Sub

    Private Sub L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.Click, p1.Click
        SetVisible(False, Label47, Label48, Label49, Label50, Label12, Label16, Label20, Label1)
        SetVisible(True, Label38, Label46, TextBox9, Button10, Label37, Label8, ComboBox1, Label7, TextBox1, Label6, Button4, _
                   Label39, Button1, Label43, Label44, Label45, Label40, Label41, Label42, Label5, Button9, CheckBox1)
    End Sub

    Private Sub ShowWarning(ByVal message As Label)
        ' Both message labels are hidden first, so a warning replaces any earlier one instead of
        ' showing beside it.
        SetVisible(False, Label91, Label13)
        SetVisible(True, PictureBox9, PictureBox10, message, PictureBox12)
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        SetVisible(False, PictureBox9, PictureBox10, Label91, Label13, PictureBox12)
    End Sub

    ' Calorie × How much ÷ 100 over the list: How much is a percentage of the food's unit.
    Private Function FoodCalories() As Double
        ' Select() skips deleted rows, and an empty list sums to 0; rice at 130 with How much 200
        ' gives 260 and chicken at 165 with 150 gives 247.5, 507.5 in all.
        Return FoodsDataSet1.Foods.Select().Sum(Function(row) CDbl(row("Calorie")) * CInt(row("How much")) / 100)
    End Function

    Private Sub ShowMaterials()
        ' Every caller runs this after a Fill or an UpdateAll, when no deleted row is left in the
        ' table, so Rows.Count counts only live rows.
        Label10.Text = FoodsDataSet1.Foods.Rows.Count
        TextBox2.Text = FoodCalories()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim count As Integer
        ' "two" fails the parse and "0" fails the range check; either way nothing below runs, so
        ' the list and the step controls stay as they were.
        If Not Integer.TryParse(TextBox9.Text, count) OrElse count < 1 Then
            Call ShowWarning(Label91)
            Return
        End If
        materials = count
        ' Select() returns an array, so rows can be deleted while looping; UpdateAll then deletes
        ' the saved ones from the database, and ShowMaterials shows 0.
        For Each row As DataRow In FoodsDataSet1.Foods.Select()
            row.Delete()
        Next
        Me.TableAdapterManager.UpdateAll(Me.FoodsDataSet1)
        Call ShowMaterials()
        SetVisible(True, TextBox12, b1, la2, la3, UnitTextBox, la4, t1, Label28, Label9, Label10, Button2, Button3, FoodsDataGridView, Label11, TextBox2)
        b1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If FoodsDataSet1.Foods.Rows.Count >= materials Then Return
        Dim howMuch As Integer
        If TextBox12.Text = "" Then
            Call ShowWarning(Label91)
        ElseIf Not Integer.TryParse(t1.Text, howMuch) Then
            Call ShowWarning(Label13)
        Else
            Dim material As DataRow = FoodsDataSet1.Foods.NewRow()
            material("FoodName") = TextBox12.Text
            ' These label texts are converted to the Double columns when stored; text that is not
            ' a number makes the assignment throw.
            material("Calorie Numeric Unit") = la3.Text
            material("Calorie Unit") = UnitTextBox.Text
            material("Calorie") = Label51.Text
            material("How much") = howMuch
            FoodsDataSet1.Foods.Rows.Add(material)
            Me.TableAdapterManager.UpdateAll(Me.FoodsDataSet1)
            Call ShowMaterials()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If FoodsBindingSource.Count = 0 Then Return
        FoodsBindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.FoodsDataSet1)
        Call ShowMaterials()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Every result label is hidden first, so a refused calculation leaves no earlier result or
        ' extra text on screen.
        SetVisible(False, Label67, Label73, Label68, Label69, Label74, TextBox10, Label70, Label87, Label90, Label89, Label71, TextBox11, Label72)
        ' IsNumeric accepts decimals, so hours such as 1.5 pass, and so would a level such as 2.5.
        If FoodsDataSet1.Foods.Rows.Count < materials OrElse Not IsNumeric(TextBox1.Text) OrElse Not IsNumeric(ComboBox1.Text) Then
            Call ShowWarning(Label91)
            Return
        End If
        ' Dialog1 may have saved other limits since the form was loaded.
        Me.MssystemTableAdapter.Fill(Me.MysystemDataSet.mssystem)
        ' The first row of mssystem holds the limits; the table must have one.
        Dim mincal As Double = MysystemDataSet.mssystem.Rows(0).Item("mincal")
        Dim muxcal As Double = MysystemDataSet.mssystem.Rows(0).Item("muxcal")
        ' Level 1 needs mincal an hour, level 10 muxcal, the levels between evenly spaced.
        Dim need As Double = (mincal + (muxcal - mincal) * (CDbl(ComboBox1.Text) - 1) / 9) * CDbl(TextBox1.Text)
        Dim food As Double = FoodCalories()
        Dim enough As Boolean = food >= need
        SetVisible(True, If(enough, Label67, Label73), Label68, If(enough, Label69, Label74), TextBox10, If(enough, Label70, Label87), Label90, Label71, TextBox11, Label72)
        ' Offer 2: the share of this food that meets the need; offer 1: the How much that, given
        ' to every material, makes the food meet it.
        TextBox11.Text = Math.Round(need / food * 100)
        ' Against calories of 130 and 165, 1022.2 ÷ 295 × 100 is about 346.52, shown as 347.
        TextBox10.Text = Math.Round(need / FoodsDataSet1.Foods.Select().Sum(Function(row) CDbl(row("Calorie"))) * 100)
    End Sub

    Private Sub Label90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label90.Click
        Label89.Visible = True
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Because everything is hidden first, unchecking needs no other branch, and a new check
        ' shows just one band.
        SetVisible(False, PictureBox8, Label76, Label77, PictureBox11, Label78, Label79, Label75)
        If CheckBox1.Checked Then
            ' Weight in kilograms over the square of the height in metres.
            Dim bmi As Double = Math.Round(CDbl(Label42.Text) / CDbl(Label41.Text) ^ 2, 2)
            Label77.Text = bmi
            ' Below 18.5 shows Label78, above 25 shows Label75, and 18.5 to 25 inclusive shows
            ' Label79.
            SetVisible(True, PictureBox8, Label76, Label77, PictureBox11, If(bmi < 18.5, Label78, If(bmi > 25, Label75, Label79)))
        End If
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        CheckBox1.Checked = False
    End Sub

    Private Sub L6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L6.Click, P11.Click
        Label1.Visible = True
        ' BringToFront moves Label1 to child index 0, so it is drawn over the controls it
        ' overlaps.
        Label1.BringToFront()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Label1.Visible = False
    End Sub

    Private Sub l3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l3.Click, p5.Click
        MsgBox("Step 1: type the number of materials of your food and click GO. For each material click Select, " & _
               "choose a food in the chart and click Add, type How much of it you use in % of its unit " & _
               "(100 is one unit) and click Insert Ma to List." & vbCrLf & vbCrLf & _
               "Step 2: choose the level of your work, from 1 (light) to 10 (hard), and type for how many hours " & _
               "you do it. Custom sets the minimum and maximum calorie an hour of these levels." & vbCrLf & vbCrLf & _
               "Step 3: click Select Profile, select your profile and click OK." & vbCrLf & vbCrLf & _
               "Then click Calculate Calorie to see whether your food has enough energy for your work, with " & _
               "some offers. Check Calculate My BMI to see your Body Mass Index.", MsgBoxStyle.Information, "Help")
    End Sub

    ' Mono's shell execute finds xdg-open but never runs it, so on Unix the opener is called by name.
    Private Sub OpenInBrowser(ByVal address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", address)
        Else
            Process.Start(address)
        End If
    End Sub

    Private Sub l4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l4.Click, p7.Click, Label20.Click
        Call OpenInBrowser("https://twitter.com/ExamplePage")
    End Sub

    Private Sub l5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles l5.Click, p9.Click, Label16.Click
        Call OpenInBrowser("https://www.facebook.com/examplepage")
    End Sub
End Class
