Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tbl_contactsTableAdapter.Fill(Me.UBusinessDataSet.tbl_contacts)

    End Sub

    Private Sub Tbl_contactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tbl_contactsBindingNavigatorSaveItem.Click
        ' Validate first so the focused box's text reaches its bound field.
        Me.Validate()
        ' Mono's Validate does nothing, so the focused box writes its value itself.
        If Me.ActiveControl IsNot Nothing Then
            For Each binding As System.Windows.Forms.Binding In Me.ActiveControl.DataBindings
                binding.WriteValue()
            Next
        End If
        ' Commits the current record's edit, since UpdateAll skips uncommitted changes.
        Me.Tbl_contactsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.UBusinessDataSet)
        ' Mono's boxes miss what the save wrote into the current contact, such as the number the database gave it.
        Me.Tbl_contactsBindingSource.ResetBindings(False)

    End Sub

    ' Mono's BindingSource.AddNew stays on the current contact: show the new one, as Add new does on .NET.
    Private Sub Tbl_contactsBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Tbl_contactsBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.Tbl_contactsBindingSource.Position = e.NewIndex
        End If
    End Sub
End Class
