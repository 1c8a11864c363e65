''' <summary>
''' Lets the user browse and edit FOODCA rows, save them, and pass the current food either into f1's
''' controls or as a new row in Dialog2's Tab1 table. Load fills the dataset that the controls are
''' bound to, and the navigator's save item writes edits back.
''' </summary>
Public Class Form2

    Private Sub CalorieLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CalorieTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FOODCATableAdapter.Fill(Me.CadatabaseDataSet1.FOODCA)

    End Sub

    Private Sub FOODCABindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FOODCABindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending edit from the controls into the bound row; without
        ' them, the last typed value could be missed by UpdateAll.
        Me.Validate()
        Me.FOODCABindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CadatabaseDataSet1)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Try


            ' If any assignment throws, the empty Catch skips the rest, including Hide, so this
            ' form stays open.
            f1.TextBox12.Text = FoodnameTextBox.Text
            f1.la3.Text = UnitTextBox.Text
            f1.UnitTextBox.Text = Unit_suffixTextBox.Text
            f1.UnitTextBox.Visible = True
            f1.Label51.Text = CalorieTextBox.Text
            f1.t1.Text = 100
            Me.Hide()
        Catch ex As Exception


        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click


        ' Only numeric calories add a row; "12.5" passes, "abc" does nothing.
        If IsNumeric(CalorieTextBox.Text) = True Then
            Dim myNewRow As DataRow
            myNewRow = Dialog2.FaiCaDataSet.Tables("Tab1").NewRow()
            ' Column names, spaces included, must match Tab1's exactly, or indexing the row
            ' throws.
            myNewRow("Food name") = Me.FoodnameTextBox.Text
            myNewRow("Numeric Unit") = Me.UnitTextBox.Text
            myNewRow("Unit") = Me.Unit_suffixTextBox.Text
            myNewRow("Calories") = Me.CalorieTextBox.Text
            Dialog2.FaiCaDataSet.Tables("Tab1").Rows.Add(myNewRow)

            ' Raises the Click of Dialog2's save item as if the user pressed it.
            Dialog2.Tab1BindingNavigatorSaveItem.PerformClick()
            Dialog2.Visible = True
        End If


    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click

        ' Shows Dialog2 with Button1 visible, without adding a row.
        Dialog2.Visible = True
        Dialog2.Button1.Visible = True


    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub
End Class
