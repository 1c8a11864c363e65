Imports FoodsCaloriesMeter

Public Class DataTests
    <Fact>
    Public Sub AnAdapterAndItsManagerSaveANewRowUnderAnIdTheDatabaseAssigns()
        Dim data As New CadatabaseDataSet1()
        Dim adapter As New CadatabaseDataSet1TableAdapters.FOODCATableAdapter()
        Dim manager As New CadatabaseDataSet1TableAdapters.TableAdapterManager() With {.FOODCATableAdapter = adapter}
        adapter.Fill(data.FOODCA)
        Dim before = data.FOODCA.Count
        Dim added = data.FOODCA.AddFOODCARow(99, "Test pear", "100", "gr", 57)
        Assert.True(added.ID < 0)

        ' UpdateAll saves the single added row, which makes it return 1, and the RowUpdated
        ' handler replaces the row's negative ID with the one SQLite assigned.
        Assert.Equal(1, manager.UpdateAll(data))
        Assert.True(added.ID > 0, "saved under " & added.ID)

        ' Fill empties the table first, so the count and the rows come from the database alone;
        ' the test takes the last row to be the one just saved.
        adapter.Fill(data.FOODCA)
        Assert.Equal(before + 1, data.FOODCA.Count)
        Dim saved = data.FOODCA.Last()
        Assert.True(saved.ID > 0)
        Assert.Equal("Test pear", saved.foodname)
        Assert.Equal(57.0, saved.Calorie)
        Assert.Equal("100", saved.unit)
    End Sub
End Class
