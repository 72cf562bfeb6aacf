' The jobs of Form1 through its navigator and Save Data, against the test database of App.config.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' One connection, opened in New and disposed in Dispose, serves every Query and Contact call
    ''' of a test.
    ''' </summary>
    Private ReadOnly Connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("uBusiness").ConnectionString)
    Private ReadOnly Form As Form1

    Public Sub New()
        Me.Connection.Open()
        ' RESTART IDENTITY numbers the two seeded contacts 1 and 2 in each test, so a contact
        ' added by the form gets 3.
        Query("TRUNCATE ""tbl contacts"" RESTART IDENTITY; " &
              "INSERT INTO ""tbl contacts"" (""Full Name"", ""Company"", ""E-mail"", ""Last Call"") VALUES (@p0, @p1, @p2, @p3), (@p4, @p5, @p6, @p7)",
              "Ann Lee", "Acme", "ann@acme.test", #1/2/2026#, "Bob Day", "Initech", "bob@initech.test", #3/4/2026#)
        ' The form is built only after the seeding, so its first fill shows the two fresh
        ' contacts.
        Me.Form = New Form1()
        Me.Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Form.Dispose()
        Me.Connection.Dispose()
    End Sub

    Private Function Query(ByVal sql As String, ByVal ParamArray values As Object()) As Object
        Using command As New NpgsqlCommand(sql, Me.Connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Function Contact(ByVal contactID As Integer) As Object
        ' concat_ws joins the fields with "|" and leaves null ones out, so each contact compares
        ' as one string.
        Return Query("SELECT concat_ws('|', ""Full Name"", ""Company"", ""E-mail"", ""Last Call"") FROM ""tbl contacts"" WHERE ""ContactID"" = @p0", contactID)
    End Function

    ' Types into a box as a user does: the box has the focus, and leaving it hands its text to the contact.
    Private Sub Type(ByVal box As System.Windows.Forms.TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
    End Sub

    <Fact>
    Public Sub Opens_showing_the_first_contact_and_moves_to_the_next()
        Assert.Equal("Ann Lee", Me.Form.Full_NameTextBox.Text)
        Assert.Equal("Acme", Me.Form.CompanyTextBox.Text)
        Assert.Equal(#1/2/2026#, Me.Form.Last_CallDateTimePicker.Value.Date)
        ' "of 2" shows that the fill loaded both seeded contacts.
        Assert.Equal("of 2", Me.Form.BindingNavigatorCountItem.Text)
        Me.Form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Bob Day", Me.Form.Full_NameTextBox.Text)
    End Sub

    <Fact>
    Public Sub Save_Data_writes_an_edited_contact_and_nothing_when_saved_again()
        Type(Me.Form.Full_NameTextBox, "Ann Lee-Day")
        Type(Me.Form.E_mailTextBox, "ann@day.test")
        ' Focusing the picker also takes the focus from the e-mail box, which hands its text to
        ' the contact.
        Me.Form.Last_CallDateTimePicker.Focus()
        Me.Form.Last_CallDateTimePicker.Value = #5/6/2026#
        Me.Form.Tbl_contactsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Ann Lee-Day|Acme|ann@day.test|2026-05-06", Contact(1))
        ' Had the second save sent the contact again, it would overwrite this change.
        Query("UPDATE ""tbl contacts"" SET ""Company"" = @p0 WHERE ""ContactID"" = 1", "Acme Two")
        ' The row now matches the values it was saved with, so UpdateAll sends no UPDATE and the
        ' company set outside the form stays.
        Me.Form.Tbl_contactsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Ann Lee-Day|Acme Two|ann@day.test|2026-05-06", Contact(1))
    End Sub

    <Fact>
    Public Sub Save_Data_inserts_a_new_contact_with_the_database_number_and_later_changes_that_row()
        Me.Form.BindingNavigatorAddNewItem.PerformClick()
        Type(Me.Form.Full_NameTextBox, "Cy Young")
        Type(Me.Form.CompanyTextBox, "Globex")
        ' Before this save the new row holds ContactID -1; RETURNING gives it the database's 3.
        Me.Form.Tbl_contactsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("3", Me.Form.ContactIDTextBox.Text)
        Type(Me.Form.CompanyTextBox, "Hooli")
        ' This save must update row 3 rather than insert it again, which the count of 3 checks.
        Me.Form.Tbl_contactsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(3L, Query("SELECT count(*) FROM ""tbl contacts"""))
        Assert.StartsWith("Cy Young|Hooli|", Contact(3))
    End Sub

    <Fact>
    Public Sub Save_Data_deletes_a_removed_contact()
        ' Delete removes the current contact, Ann Lee, the first one shown.
        Me.Form.BindingNavigatorDeleteItem.PerformClick()
        Me.Form.Tbl_contactsBindingNavigatorSaveItem.PerformClick()
        ' string_agg lists every name left, so "Bob Day" alone means exactly one row was deleted.
        Assert.Equal("Bob Day", Query("SELECT string_agg(""Full Name"", ',') FROM ""tbl contacts"""))
    End Sub
End Class
