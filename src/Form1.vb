Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tbl_contactsTableAdapter.Fill(Me.UBusinessDataSet.tbl_contacts)

    End Sub

    Private Sub Tbl_contactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl_contactsBindingNavigatorSaveItem.Click
        ' Validate first so the focused box's text reaches its bound field.
        Me.Validate()
        ' Commits the current record's edit, since UpdateAll skips uncommitted changes.
        Me.Tbl_contactsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.UBusinessDataSet)

    End Sub
End Class
