<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ContactIDLabel As System.Windows.Forms.Label
        Dim Full_NameLabel As System.Windows.Forms.Label
        Dim CompanyLabel As System.Windows.Forms.Label
        Dim Cell_PhoneLabel As System.Windows.Forms.Label
        Dim E_mailLabel As System.Windows.Forms.Label
        Dim AdressLabel As System.Windows.Forms.Label
        Dim WebsiteLabel As System.Windows.Forms.Label
        Dim Last_CallLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.UBusinessDataSet = New uContacts.uBusinessDataSet()
        Me.Tbl_contactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbl_contactsTableAdapter = New uContacts.uBusinessDataSetTableAdapters.tbl_contactsTableAdapter()
        Me.TableAdapterManager = New uContacts.uBusinessDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_contactsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Tbl_contactsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ContactIDTextBox = New System.Windows.Forms.TextBox()
        Me.Full_NameTextBox = New System.Windows.Forms.TextBox()
        Me.CompanyTextBox = New System.Windows.Forms.TextBox()
        Me.Cell_PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.E_mailTextBox = New System.Windows.Forms.TextBox()
        Me.AdressTextBox = New System.Windows.Forms.TextBox()
        Me.WebsiteTextBox = New System.Windows.Forms.TextBox()
        Me.Last_CallDateTimePicker = New System.Windows.Forms.DateTimePicker()
        ContactIDLabel = New System.Windows.Forms.Label()
        Full_NameLabel = New System.Windows.Forms.Label()
        CompanyLabel = New System.Windows.Forms.Label()
        Cell_PhoneLabel = New System.Windows.Forms.Label()
        E_mailLabel = New System.Windows.Forms.Label()
        AdressLabel = New System.Windows.Forms.Label()
        WebsiteLabel = New System.Windows.Forms.Label()
        Last_CallLabel = New System.Windows.Forms.Label()
        CType(Me.UBusinessDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_contactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_contactsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tbl_contactsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'UBusinessDataSet
        '
        Me.UBusinessDataSet.DataSetName = "uBusinessDataSet"
        Me.UBusinessDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_contactsBindingSource
        '
        Me.Tbl_contactsBindingSource.DataMember = "tbl contacts"
        Me.Tbl_contactsBindingSource.DataSource = Me.UBusinessDataSet
        '
        'Tbl_contactsTableAdapter
        '
        Me.Tbl_contactsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_contactsTableAdapter = Me.Tbl_contactsTableAdapter
        Me.TableAdapterManager.UpdateOrder = uContacts.uBusinessDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_contactsBindingNavigator
        '
        Me.Tbl_contactsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tbl_contactsBindingNavigator.BindingSource = Me.Tbl_contactsBindingSource
        Me.Tbl_contactsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tbl_contactsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tbl_contactsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tbl_contactsBindingNavigatorSaveItem})
        Me.Tbl_contactsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tbl_contactsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tbl_contactsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tbl_contactsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tbl_contactsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tbl_contactsBindingNavigator.Name = "Tbl_contactsBindingNavigator"
        Me.Tbl_contactsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tbl_contactsBindingNavigator.Size = New System.Drawing.Size(345, 25)
        Me.Tbl_contactsBindingNavigator.TabIndex = 0
        Me.Tbl_contactsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Tbl_contactsBindingNavigatorSaveItem
        '
        Me.Tbl_contactsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tbl_contactsBindingNavigatorSaveItem.Image = CType(resources.GetObject("Tbl_contactsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tbl_contactsBindingNavigatorSaveItem.Name = "Tbl_contactsBindingNavigatorSaveItem"
        Me.Tbl_contactsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.Tbl_contactsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ContactIDLabel
        '
        ContactIDLabel.AutoSize = True
        ContactIDLabel.Location = New System.Drawing.Point(12, 41)
        ContactIDLabel.Name = "ContactIDLabel"
        ContactIDLabel.Size = New System.Drawing.Size(61, 13)
        ContactIDLabel.TabIndex = 1
        ContactIDLabel.Text = "Contact ID:"
        '
        'ContactIDTextBox
        '
        Me.ContactIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "ContactID", True))
        Me.ContactIDTextBox.Location = New System.Drawing.Point(79, 38)
        Me.ContactIDTextBox.Name = "ContactIDTextBox"
        Me.ContactIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ContactIDTextBox.TabIndex = 2
        '
        'Full_NameLabel
        '
        Full_NameLabel.AutoSize = True
        Full_NameLabel.Location = New System.Drawing.Point(12, 67)
        Full_NameLabel.Name = "Full_NameLabel"
        Full_NameLabel.Size = New System.Drawing.Size(57, 13)
        Full_NameLabel.TabIndex = 3
        Full_NameLabel.Text = "Full Name:"
        '
        'Full_NameTextBox
        '
        Me.Full_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "Full Name", True))
        Me.Full_NameTextBox.Location = New System.Drawing.Point(79, 64)
        Me.Full_NameTextBox.Name = "Full_NameTextBox"
        Me.Full_NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Full_NameTextBox.TabIndex = 4
        '
        'CompanyLabel
        '
        CompanyLabel.AutoSize = True
        CompanyLabel.Location = New System.Drawing.Point(12, 93)
        CompanyLabel.Name = "CompanyLabel"
        CompanyLabel.Size = New System.Drawing.Size(54, 13)
        CompanyLabel.TabIndex = 5
        CompanyLabel.Text = "Company:"
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "Company", True))
        Me.CompanyTextBox.Location = New System.Drawing.Point(79, 90)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.CompanyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CompanyTextBox.TabIndex = 6
        '
        'Cell_PhoneLabel
        '
        Cell_PhoneLabel.AutoSize = True
        Cell_PhoneLabel.Location = New System.Drawing.Point(12, 119)
        Cell_PhoneLabel.Name = "Cell_PhoneLabel"
        Cell_PhoneLabel.Size = New System.Drawing.Size(61, 13)
        Cell_PhoneLabel.TabIndex = 7
        Cell_PhoneLabel.Text = "Cell Phone:"
        '
        'Cell_PhoneTextBox
        '
        Me.Cell_PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "Cell Phone", True))
        Me.Cell_PhoneTextBox.Location = New System.Drawing.Point(79, 116)
        Me.Cell_PhoneTextBox.Name = "Cell_PhoneTextBox"
        Me.Cell_PhoneTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Cell_PhoneTextBox.TabIndex = 8
        '
        'E_mailLabel
        '
        E_mailLabel.AutoSize = True
        E_mailLabel.Location = New System.Drawing.Point(12, 145)
        E_mailLabel.Name = "E_mailLabel"
        E_mailLabel.Size = New System.Drawing.Size(38, 13)
        E_mailLabel.TabIndex = 9
        E_mailLabel.Text = "E-mail:"
        '
        'E_mailTextBox
        '
        Me.E_mailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "E-mail", True))
        Me.E_mailTextBox.Location = New System.Drawing.Point(79, 142)
        Me.E_mailTextBox.Name = "E_mailTextBox"
        Me.E_mailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.E_mailTextBox.TabIndex = 10
        '
        'AdressLabel
        '
        AdressLabel.AutoSize = True
        AdressLabel.Location = New System.Drawing.Point(12, 171)
        AdressLabel.Name = "AdressLabel"
        AdressLabel.Size = New System.Drawing.Size(42, 13)
        AdressLabel.TabIndex = 11
        AdressLabel.Text = "Adress:"
        '
        'AdressTextBox
        '
        Me.AdressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "Adress", True))
        Me.AdressTextBox.Location = New System.Drawing.Point(79, 168)
        Me.AdressTextBox.Name = "AdressTextBox"
        Me.AdressTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AdressTextBox.TabIndex = 12
        '
        'WebsiteLabel
        '
        WebsiteLabel.AutoSize = True
        WebsiteLabel.Location = New System.Drawing.Point(12, 197)
        WebsiteLabel.Name = "WebsiteLabel"
        WebsiteLabel.Size = New System.Drawing.Size(49, 13)
        WebsiteLabel.TabIndex = 13
        WebsiteLabel.Text = "Website:"
        '
        'WebsiteTextBox
        '
        Me.WebsiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_contactsBindingSource, "Website", True))
        Me.WebsiteTextBox.Location = New System.Drawing.Point(79, 194)
        Me.WebsiteTextBox.Name = "WebsiteTextBox"
        Me.WebsiteTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WebsiteTextBox.TabIndex = 14
        '
        'Last_CallLabel
        '
        Last_CallLabel.AutoSize = True
        Last_CallLabel.Location = New System.Drawing.Point(16, 232)
        Last_CallLabel.Name = "Last_CallLabel"
        Last_CallLabel.Size = New System.Drawing.Size(50, 13)
        Last_CallLabel.TabIndex = 17
        Last_CallLabel.Text = "Last Call:"
        '
        'Last_CallDateTimePicker
        '
        Me.Last_CallDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Tbl_contactsBindingSource, "Last Call", True))
        Me.Last_CallDateTimePicker.Location = New System.Drawing.Point(79, 232)
        Me.Last_CallDateTimePicker.Name = "Last_CallDateTimePicker"
        Me.Last_CallDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.Last_CallDateTimePicker.TabIndex = 18
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 411)
        Me.Controls.Add(ContactIDLabel)
        Me.Controls.Add(Me.ContactIDTextBox)
        Me.Controls.Add(Full_NameLabel)
        Me.Controls.Add(Me.Full_NameTextBox)
        Me.Controls.Add(CompanyLabel)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Controls.Add(Cell_PhoneLabel)
        Me.Controls.Add(Me.Cell_PhoneTextBox)
        Me.Controls.Add(E_mailLabel)
        Me.Controls.Add(Me.E_mailTextBox)
        Me.Controls.Add(AdressLabel)
        Me.Controls.Add(Me.AdressTextBox)
        Me.Controls.Add(WebsiteLabel)
        Me.Controls.Add(Me.WebsiteTextBox)
        Me.Controls.Add(Last_CallLabel)
        Me.Controls.Add(Me.Last_CallDateTimePicker)
        Me.Controls.Add(Me.Tbl_contactsBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "uContacts v1.0"
        CType(Me.UBusinessDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_contactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_contactsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tbl_contactsBindingNavigator.ResumeLayout(False)
        Me.Tbl_contactsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UBusinessDataSet As uContacts.uBusinessDataSet
    Friend WithEvents Tbl_contactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_contactsTableAdapter As uContacts.uBusinessDataSetTableAdapters.tbl_contactsTableAdapter
    Friend WithEvents TableAdapterManager As uContacts.uBusinessDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tbl_contactsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tbl_contactsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContactIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Full_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cell_PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E_mailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebsiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Last_CallDateTimePicker As System.Windows.Forms.DateTimePicker

End Class
