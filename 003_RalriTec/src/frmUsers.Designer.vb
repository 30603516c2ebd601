<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grdUserGroups = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERGROUPSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUserGroups = New RalriTec.dsUserGroups()
        Me.USERGROUPSTableAdapter = New RalriTec.dsUserGroupsTableAdapters.USERGROUPSTableAdapter()
        Me.grdUsers = New System.Windows.Forms.DataGridView()
        Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneHomeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneWorkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsUsersNew = New RalriTec.dsUsersNew()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnUserGroupAdd = New System.Windows.Forms.Button()
        Me.btnUserGroupDelete = New System.Windows.Forms.Button()
        Me.btnUserDelete = New System.Windows.Forms.Button()
        Me.btnUserAdd = New System.Windows.Forms.Button()
        Me.btnPassword = New System.Windows.Forms.Button()
        Me.btnPermissions = New System.Windows.Forms.Button()
        Me.USERSTableAdapter = New RalriTec.dsUsersNewTableAdapters.USERSTableAdapter()
        CType(Me.grdUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USERGROUPSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.USERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUsersNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdUserGroups
        '
        Me.grdUserGroups.AutoGenerateColumns = False
        Me.grdUserGroups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUserGroups.ColumnHeadersVisible = False
        Me.grdUserGroups.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.GroupName})
        Me.grdUserGroups.DataSource = Me.USERGROUPSBindingSource
        Me.grdUserGroups.Location = New System.Drawing.Point(15, 32)
        Me.grdUserGroups.Name = "grdUserGroups"
        Me.grdUserGroups.ReadOnly = True
        Me.grdUserGroups.AllowUserToAddRows = False
        Me.grdUserGroups.RowHeadersVisible = False
        Me.grdUserGroups.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdUserGroups.Size = New System.Drawing.Size(418, 142)
        Me.grdUserGroups.TabIndex = 0
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'GroupName
        '
        Me.GroupName.DataPropertyName = "GroupName"
        Me.GroupName.HeaderText = "GroupName"
        Me.GroupName.Name = "GroupName"
        Me.GroupName.ReadOnly = True
        '
        'USERGROUPSBindingSource
        '
        Me.USERGROUPSBindingSource.DataMember = "USERGROUPS"
        Me.USERGROUPSBindingSource.DataSource = Me.DsUserGroups
        '
        'DsUserGroups
        '
        Me.DsUserGroups.DataSetName = "dsUserGroups"
        Me.DsUserGroups.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'USERGROUPSTableAdapter
        '
        Me.USERGROUPSTableAdapter.ClearBeforeFill = True
        '
        'grdUsers
        '
        Me.grdUsers.AutoGenerateColumns = False
        Me.grdUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserID, Me.UserType, Me.NameDataGridViewTextBoxColumn, Me.Address1DataGridViewTextBoxColumn, Me.Address2DataGridViewTextBoxColumn, Me.Address3DataGridViewTextBoxColumn, Me.Address4DataGridViewTextBoxColumn, Me.PhoneHomeDataGridViewTextBoxColumn, Me.PhoneWorkDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn})
        Me.grdUsers.DataSource = Me.USERSBindingSource
        Me.grdUsers.Location = New System.Drawing.Point(15, 233)
        Me.grdUsers.Name = "grdUsers"
        Me.grdUsers.ReadOnly = True
        Me.grdUsers.AllowUserToAddRows = False
        Me.grdUsers.RowHeadersVisible = False
        Me.grdUsers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdUsers.Size = New System.Drawing.Size(418, 142)
        Me.grdUsers.TabIndex = 2
        '
        'UserID
        '
        Me.UserID.DataPropertyName = "UserId"
        Me.UserID.HeaderText = "UserId"
        Me.UserID.Name = "UserID"
        Me.UserID.ReadOnly = True
        '
        'UserType
        '
        Me.UserType.DataPropertyName = "UserType"
        Me.UserType.HeaderText = "Type"
        Me.UserType.Name = "UserType"
        Me.UserType.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address1DataGridViewTextBoxColumn
        '
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        Me.Address1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address2DataGridViewTextBoxColumn
        '
        Me.Address2DataGridViewTextBoxColumn.DataPropertyName = "Address2"
        Me.Address2DataGridViewTextBoxColumn.HeaderText = "Address2"
        Me.Address2DataGridViewTextBoxColumn.Name = "Address2DataGridViewTextBoxColumn"
        Me.Address2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address3DataGridViewTextBoxColumn
        '
        Me.Address3DataGridViewTextBoxColumn.DataPropertyName = "Address3"
        Me.Address3DataGridViewTextBoxColumn.HeaderText = "Address3"
        Me.Address3DataGridViewTextBoxColumn.Name = "Address3DataGridViewTextBoxColumn"
        Me.Address3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address4DataGridViewTextBoxColumn
        '
        Me.Address4DataGridViewTextBoxColumn.DataPropertyName = "Address4"
        Me.Address4DataGridViewTextBoxColumn.HeaderText = "Address4"
        Me.Address4DataGridViewTextBoxColumn.Name = "Address4DataGridViewTextBoxColumn"
        Me.Address4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneHomeDataGridViewTextBoxColumn
        '
        Me.PhoneHomeDataGridViewTextBoxColumn.DataPropertyName = "PhoneHome"
        Me.PhoneHomeDataGridViewTextBoxColumn.HeaderText = "PhoneHome"
        Me.PhoneHomeDataGridViewTextBoxColumn.Name = "PhoneHomeDataGridViewTextBoxColumn"
        Me.PhoneHomeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PhoneWorkDataGridViewTextBoxColumn
        '
        Me.PhoneWorkDataGridViewTextBoxColumn.DataPropertyName = "PhoneWork"
        Me.PhoneWorkDataGridViewTextBoxColumn.HeaderText = "PhoneWork"
        Me.PhoneWorkDataGridViewTextBoxColumn.Name = "PhoneWorkDataGridViewTextBoxColumn"
        Me.PhoneWorkDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        Me.EmailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'USERSBindingSource
        '
        Me.USERSBindingSource.DataMember = "USERS"
        Me.USERSBindingSource.DataSource = Me.DsUsersNew
        '
        'DsUsersNew
        '
        Me.DsUsersNew.DataSetName = "dsUsersNew"
        Me.DsUsersNew.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(358, 433)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 14
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "User Groups"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Users"
        '
        'btnUserGroupAdd
        '
        Me.btnUserGroupAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUserGroupAdd.Location = New System.Drawing.Point(274, 180)
        Me.btnUserGroupAdd.Name = "btnUserGroupAdd"
        Me.btnUserGroupAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnUserGroupAdd.TabIndex = 17
        Me.btnUserGroupAdd.Text = "Add"
        Me.btnUserGroupAdd.UseVisualStyleBackColor = True
        '
        'btnUserGroupDelete
        '
        Me.btnUserGroupDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUserGroupDelete.Location = New System.Drawing.Point(355, 180)
        Me.btnUserGroupDelete.Name = "btnUserGroupDelete"
        Me.btnUserGroupDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnUserGroupDelete.TabIndex = 18
        Me.btnUserGroupDelete.Text = "Delete"
        Me.btnUserGroupDelete.UseVisualStyleBackColor = True
        '
        'btnUserDelete
        '
        Me.btnUserDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUserDelete.Location = New System.Drawing.Point(358, 381)
        Me.btnUserDelete.Name = "btnUserDelete"
        Me.btnUserDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnUserDelete.TabIndex = 20
        Me.btnUserDelete.Text = "Delete"
        Me.btnUserDelete.UseVisualStyleBackColor = True
        '
        'btnUserAdd
        '
        Me.btnUserAdd.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnUserAdd.Location = New System.Drawing.Point(277, 381)
        Me.btnUserAdd.Name = "btnUserAdd"
        Me.btnUserAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnUserAdd.TabIndex = 19
        Me.btnUserAdd.Text = "Add"
        Me.btnUserAdd.UseVisualStyleBackColor = True
        '
        'btnPassword
        '
        Me.btnPassword.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPassword.Location = New System.Drawing.Point(95, 381)
        Me.btnPassword.Name = "btnPassword"
        Me.btnPassword.Size = New System.Drawing.Size(75, 23)
        Me.btnPassword.TabIndex = 21
        Me.btnPassword.Text = "Password"
        Me.btnPassword.UseVisualStyleBackColor = True
        '
        'btnPermissions
        '
        Me.btnPermissions.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnPermissions.Location = New System.Drawing.Point(15, 381)
        Me.btnPermissions.Name = "btnPermissions"
        Me.btnPermissions.Size = New System.Drawing.Size(75, 23)
        Me.btnPermissions.TabIndex = 22
        Me.btnPermissions.Text = "Permissions"
        Me.btnPermissions.UseVisualStyleBackColor = True
        '
        'USERSTableAdapter
        '
        Me.USERSTableAdapter.ClearBeforeFill = True
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 464)
        Me.Controls.Add(Me.btnPermissions)
        Me.Controls.Add(Me.btnPassword)
        Me.Controls.Add(Me.btnUserDelete)
        Me.Controls.Add(Me.btnUserAdd)
        Me.Controls.Add(Me.btnUserGroupDelete)
        Me.Controls.Add(Me.btnUserGroupAdd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdUsers)
        Me.Controls.Add(Me.grdUserGroups)
        Me.Name = "frmUsers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Users"
        CType(Me.grdUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USERGROUPSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.USERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUsersNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdUserGroups As System.Windows.Forms.DataGridView
    Friend WithEvents DsUserGroups As RalriTec.dsUserGroups
    Friend WithEvents USERGROUPSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USERGROUPSTableAdapter As RalriTec.dsUserGroupsTableAdapters.USERGROUPSTableAdapter
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdUsers As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DsUsersNew As RalriTec.dsUsersNew
    Friend WithEvents USERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents USERSTableAdapter As RalriTec.dsUsersNewTableAdapters.USERSTableAdapter
    Friend WithEvents btnUserGroupAdd As System.Windows.Forms.Button
    Friend WithEvents btnUserGroupDelete As System.Windows.Forms.Button
    Friend WithEvents btnUserDelete As System.Windows.Forms.Button
    Friend WithEvents btnUserAdd As System.Windows.Forms.Button
    Friend WithEvents btnPassword As System.Windows.Forms.Button
    Friend WithEvents btnPermissions As System.Windows.Forms.Button
    Friend WithEvents UserID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneHomeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneWorkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
