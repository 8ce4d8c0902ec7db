<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class guestRoomForm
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
        Dim RoomLabel As System.Windows.Forms.Label
        Dim BedCodeLabel As System.Windows.Forms.Label
        Dim JacuzziLabel As System.Windows.Forms.Label
        Dim Private_AccessLabel As System.Windows.Forms.Label
        Dim FireplaceLabel As System.Windows.Forms.Label
        Me.CottagesDataSet = New Ch4_Cottages_Two_Tables.CottagesDataSet()
        Me.RoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RoomsTableAdapter = New Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.RoomsTableAdapter()
        Me.RoomComboBox = New System.Windows.Forms.ComboBox()
        Me.BedCodeTextBox = New System.Windows.Forms.TextBox()
        Me.JacuzziCheckBox = New System.Windows.Forms.CheckBox()
        Me.Private_AccessCheckBox = New System.Windows.Forms.CheckBox()
        Me.FireplaceCheckBox = New System.Windows.Forms.CheckBox()
        Me.GuestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuestsTableAdapter = New Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.GuestsTableAdapter()
        Me.GuestsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.roomReportButton = New System.Windows.Forms.Button()
        RoomLabel = New System.Windows.Forms.Label()
        BedCodeLabel = New System.Windows.Forms.Label()
        JacuzziLabel = New System.Windows.Forms.Label()
        Private_AccessLabel = New System.Windows.Forms.Label()
        FireplaceLabel = New System.Windows.Forms.Label()
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RoomLabel
        '
        RoomLabel.AutoSize = True
        RoomLabel.Location = New System.Drawing.Point(9, 31)
        RoomLabel.Name = "RoomLabel"
        RoomLabel.Size = New System.Drawing.Size(38, 13)
        RoomLabel.TabIndex = 1
        RoomLabel.Text = "Room:"
        '
        'BedCodeLabel
        '
        BedCodeLabel.AutoSize = True
        BedCodeLabel.Location = New System.Drawing.Point(9, 58)
        BedCodeLabel.Name = "BedCodeLabel"
        BedCodeLabel.Size = New System.Drawing.Size(57, 13)
        BedCodeLabel.TabIndex = 3
        BedCodeLabel.Text = "Bed Code:"
        '
        'JacuzziLabel
        '
        JacuzziLabel.AutoSize = True
        JacuzziLabel.Location = New System.Drawing.Point(9, 86)
        JacuzziLabel.Name = "JacuzziLabel"
        JacuzziLabel.Size = New System.Drawing.Size(45, 13)
        JacuzziLabel.TabIndex = 5
        JacuzziLabel.Text = "Jacuzzi:"
        '
        'Private_AccessLabel
        '
        Private_AccessLabel.AutoSize = True
        Private_AccessLabel.Location = New System.Drawing.Point(9, 116)
        Private_AccessLabel.Name = "Private_AccessLabel"
        Private_AccessLabel.Size = New System.Drawing.Size(81, 13)
        Private_AccessLabel.TabIndex = 7
        Private_AccessLabel.Text = "Private Access:"
        '
        'FireplaceLabel
        '
        FireplaceLabel.AutoSize = True
        FireplaceLabel.Location = New System.Drawing.Point(9, 146)
        FireplaceLabel.Name = "FireplaceLabel"
        FireplaceLabel.Size = New System.Drawing.Size(53, 13)
        FireplaceLabel.TabIndex = 9
        FireplaceLabel.Text = "Fireplace:"
        '
        'CottagesDataSet
        '
        Me.CottagesDataSet.DataSetName = "CottagesDataSet"
        Me.CottagesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RoomsBindingSource
        '
        Me.RoomsBindingSource.DataMember = "Rooms"
        Me.RoomsBindingSource.DataSource = Me.CottagesDataSet
        '
        'RoomsTableAdapter
        '
        Me.RoomsTableAdapter.ClearBeforeFill = True
        '
        'RoomComboBox
        '
        Me.RoomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomsBindingSource, "Room", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.RoomComboBox.DataSource = Me.RoomsBindingSource
        Me.RoomComboBox.DisplayMember = "Room"
        Me.RoomComboBox.FormattingEnabled = True
        Me.RoomComboBox.Location = New System.Drawing.Point(96, 28)
        Me.RoomComboBox.Name = "RoomComboBox"
        Me.RoomComboBox.Size = New System.Drawing.Size(121, 21)
        Me.RoomComboBox.TabIndex = 2
        '
        'BedCodeTextBox
        '
        Me.BedCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomsBindingSource, "BedCode", True))
        Me.BedCodeTextBox.Location = New System.Drawing.Point(96, 55)
        Me.BedCodeTextBox.Name = "BedCodeTextBox"
        Me.BedCodeTextBox.Size = New System.Drawing.Size(121, 20)
        Me.BedCodeTextBox.TabIndex = 4
        '
        'JacuzziCheckBox
        '
        Me.JacuzziCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.RoomsBindingSource, "Jacuzzi", True))
        Me.JacuzziCheckBox.Location = New System.Drawing.Point(96, 81)
        Me.JacuzziCheckBox.Name = "JacuzziCheckBox"
        Me.JacuzziCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.JacuzziCheckBox.TabIndex = 6
        '
        'Private_AccessCheckBox
        '
        Me.Private_AccessCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.RoomsBindingSource, "Private Access", True))
        Me.Private_AccessCheckBox.Location = New System.Drawing.Point(96, 111)
        Me.Private_AccessCheckBox.Name = "Private_AccessCheckBox"
        Me.Private_AccessCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.Private_AccessCheckBox.TabIndex = 8
        '
        'FireplaceCheckBox
        '
        Me.FireplaceCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.RoomsBindingSource, "Fireplace", True))
        Me.FireplaceCheckBox.Location = New System.Drawing.Point(96, 141)
        Me.FireplaceCheckBox.Name = "FireplaceCheckBox"
        Me.FireplaceCheckBox.Size = New System.Drawing.Size(121, 24)
        Me.FireplaceCheckBox.TabIndex = 10
        '
        'GuestsBindingSource
        '
        Me.GuestsBindingSource.DataMember = "Guests_FK00"
        Me.GuestsBindingSource.DataSource = Me.RoomsBindingSource
        '
        'GuestsTableAdapter
        '
        Me.GuestsTableAdapter.ClearBeforeFill = True
        '
        'GuestsDataGridView
        '
        Me.GuestsDataGridView.AutoGenerateColumns = False
        Me.GuestsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.GuestsDataGridView.DataSource = Me.GuestsBindingSource
        Me.GuestsDataGridView.Location = New System.Drawing.Point(12, 171)
        Me.GuestsDataGridView.Name = "GuestsDataGridView"
        Me.GuestsDataGridView.Size = New System.Drawing.Size(544, 220)
        Me.GuestsDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Last Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "First Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "State"
        Me.DataGridViewTextBoxColumn3.HeaderText = "State"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "email"
        Me.DataGridViewTextBoxColumn4.HeaderText = "E-mail"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Room"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Room"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'roomReportButton
        '
        Me.roomReportButton.Location = New System.Drawing.Point(244, 28)
        Me.roomReportButton.Name = "roomReportButton"
        Me.roomReportButton.Size = New System.Drawing.Size(93, 23)
        Me.roomReportButton.TabIndex = 12
        Me.roomReportButton.Text = "Room &Report"
        Me.roomReportButton.UseVisualStyleBackColor = True
        '
        'guestRoomForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(614, 433)
        Me.Controls.Add(Me.roomReportButton)
        Me.Controls.Add(Me.GuestsDataGridView)
        Me.Controls.Add(RoomLabel)
        Me.Controls.Add(Me.RoomComboBox)
        Me.Controls.Add(BedCodeLabel)
        Me.Controls.Add(Me.BedCodeTextBox)
        Me.Controls.Add(JacuzziLabel)
        Me.Controls.Add(Me.JacuzziCheckBox)
        Me.Controls.Add(Private_AccessLabel)
        Me.Controls.Add(Me.Private_AccessCheckBox)
        Me.Controls.Add(FireplaceLabel)
        Me.Controls.Add(Me.FireplaceCheckBox)
        Me.Name = "guestRoomForm"
        Me.Text = "Guest Room"
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CottagesDataSet As Ch4_Cottages_Two_Tables.CottagesDataSet
    Friend WithEvents RoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomsTableAdapter As Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.RoomsTableAdapter
    Friend WithEvents RoomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BedCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JacuzziCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Private_AccessCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FireplaceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GuestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuestsTableAdapter As Ch4_Cottages_Two_Tables.CottagesDataSetTableAdapters.GuestsTableAdapter
    Friend WithEvents GuestsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents roomReportButton As System.Windows.Forms.Button
End Class
