Imports System.Data.SqlClient
Public Class FrmFindATrip

    Private Sub Kayak_JournalBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Kayak_JournalBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Find_A_Trip_DataSet)

    End Sub

    Private Sub FrmFindATrip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = New Point(810, 135)
        Me.Kayak_JournalTableAdapter.Fill(Me.Find_A_Trip_DataSet.Kayak_Journal)

    End Sub

    Private Sub Kayak_JournalDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kayak_JournalDataGridView.CellContentClick

    End Sub


    Private Sub Kayak_JournalDataGridView_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Kayak_JournalDataGridView.CellContentDoubleClick, Kayak_JournalDataGridView.CellDoubleClick
        ' Mono raises CellDoubleClick only, so both events lead here.
        ' The main form's position box is focused first, so the later move to its title box
        ' commits the copied position.
        My.Forms.Form1.BindingNavigatorPositionItem.Focus()
        My.Forms.Form1.BindingNavigatorPositionItem.Text = Me.BindingNavigatorPositionItem.Text
        ' Leaving the position box is what makes the main form's navigator apply the copied text
        ' and move to that trip.
        My.Forms.Form1.TitleTextBox.Focus()
        Me.Focus()
    End Sub
End Class
