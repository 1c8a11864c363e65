Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class Dialog1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If RadioButton2.Checked And IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) Then
                ' Row 0 is the only row read or written; an empty table throws here, the catch
                ' shows it, and the dialog stays open.
                MysystemDataSet.mssystem.Rows(0).Item("mincal") = TextBox1.Text
                MysystemDataSet.mssystem.Rows(0).Item("muxcal") = TextBox2.Text
                ' defy records which choice was made: 1 for custom, 0 for the 105 to 735 default.
                MysystemDataSet.mssystem.Rows(0).Item("defy") = 1
                Call MssystemBindingNavigatorSaveItem.PerformClick()
            ElseIf RadioButton1.Checked Then
                MysystemDataSet.mssystem.Rows(0).Item("mincal") = 105
                MysystemDataSet.mssystem.Rows(0).Item("muxcal") = 735
                MysystemDataSet.mssystem.Rows(0).Item("defy") = 0
                Call MssystemBindingNavigatorSaveItem.PerformClick()
            Else
                MsgBox("Type a number as the minimum and as the maximum calorie.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Call f1.MssystemTableAdapter.Update(f1.MysystemDataSet.mssystem)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CustTBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MssystemBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MssystemBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.MssystemBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.MysystemDataSet)
    End Sub

    ''' <summary>
    ''' This runs once, when the dialog is first shown, so what the user types stays in the boxes.
    ''' </summary>
    Private Sub Dialog1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        TextBox1.Text = Me.MysystemDataSet.mssystem.Rows(0).Item("mincal")
        TextBox2.Text = Me.MysystemDataSet.mssystem.Rows(0).Item("muxcal")
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This fill must happen before Shown reads row 0.
        Me.MssystemTableAdapter.Fill(Me.MysystemDataSet.mssystem)

    End Sub
End Class
