Imports FoodsCaloriesMeter

Public Class StartTests
    Inherits UiTest

    <Fact>
    Public Sub TheProgramStartsOnF1WithItsHomeTexts()
        Dim app As New FoodsCaloriesMeter.My.MyApplication()
        ' OnCreateMainForm is protected, so reflection calls it to make the application set its
        ' main form without starting a message loop.
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As f1 = app.ApplicationContext.MainForm
        Assert.Same(Forms.f1, main)
        main.Show()
        ' Lets the queued window messages of the newly shown form run before its texts are
        ' checked.
        Application.DoEvents()
        Assert.Equal("Foods Calorie Meter", main.Text)
        Assert.True(main.Label47.Visible)
        Assert.Equal("Please read the help before using this software.", main.Label47.Text)
        Assert.False(main.Label38.Visible)
    End Sub

    <Fact>
    Public Sub EachWindowOpensWithTheRowsOfItsDatabase()
        Dim favourites As New FaiCaDataSet()
        ' The rows are written straight to the two databases, so the forms can show them only by
        ' reading the database when they open.
        favourites.Tab1.AddTab1Row("Test plum", 100, "gr", 46)
        ' Update(DataTable) sends the one added row as an INSERT.
        Call New FaiCaDataSetTableAdapters.Tab1TableAdapter().Update(favourites.Tab1)
        Dim profiles As New ProfileDataSet()
        profiles.profile.AddprofileRow("Test Person", 1.7, 65, "female", 30)
        Call New ProfileDataSetTableAdapters.profileTableAdapter().Update(profiles.profile)

        Forms.Form2.Show()
        Forms.Dialog2.Show()
        Forms.Profile.Show()
        Forms.Dialog1.Show()
        Activate(Forms.Dialog1)

        Dim chart As New CadatabaseDataSet1()
        Call New CadatabaseDataSet1TableAdapters.FOODCATableAdapter().Fill(chart.FOODCA)
        ' The chart must hold every row that a fresh Fill reads, not only the rows the test added.
        Assert.Equal(chart.FOODCA.Count, Forms.Form2.CadatabaseDataSet1.FOODCA.Count)
        Assert.Contains("Rice, cooked", Forms.Form2.CadatabaseDataSet1.FOODCA.Select(Function(row) row.foodname))
        Assert.Contains("Test plum", Forms.Dialog2.FaiCaDataSet.Tab1.Select(Function(row) row.Food_name))
        Assert.Contains("Test Person", Forms.Profile.ProfileDataSet.profile.Select(Function(row) row.Full_Name))
        Dim limits As New mysystemDataSet()
        Call New mysystemDataSetTableAdapters.mssystemTableAdapter().Fill(limits.mssystem)
        ' The limits show as the text of the first mssystem row's values.
        Assert.Equal(limits.mssystem.Rows(0)("mincal").ToString(), Forms.Dialog1.TextBox1.Text)
        Assert.Equal(limits.mssystem.Rows(0)("muxcal").ToString(), Forms.Dialog1.TextBox2.Text)
    End Sub
End Class
