<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class roomsForm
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BedCodeLabel As System.Windows.Forms.Label
        Dim JacuzziLabel As System.Windows.Forms.Label
        Dim Private_AccessLabel As System.Windows.Forms.Label
        Dim FireplaceLabel As System.Windows.Forms.Label
        Dim RoomLabel As System.Windows.Forms.Label
        Dim CodeRoomLabel As System.Windows.Forms.Label
        Me.RoomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CottagesDataSet = New SeldaRio.CottagesDataSet
        Me.RoomsTableAdapter = New SeldaRio.CottagesDataSetTableAdapters.RoomsTableAdapter
        Me.BedCodeTextBox = New System.Windows.Forms.TextBox
        Me.JacuzziCheckBox = New System.Windows.Forms.CheckBox
        Me.Private_AccessCheckBox = New System.Windows.Forms.CheckBox
        Me.FireplaceCheckBox = New System.Windows.Forms.CheckBox
        Me.RoomComboBox = New System.Windows.Forms.ComboBox
        Me.CodeRoomTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        BedCodeLabel = New System.Windows.Forms.Label
        JacuzziLabel = New System.Windows.Forms.Label
        Private_AccessLabel = New System.Windows.Forms.Label
        FireplaceLabel = New System.Windows.Forms.Label
        RoomLabel = New System.Windows.Forms.Label
        CodeRoomLabel = New System.Windows.Forms.Label
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        BedCodeLabel.AutoSize = True
        BedCodeLabel.Location = New System.Drawing.Point(9, 42)
        BedCodeLabel.Name = "BedCodeLabel"
        BedCodeLabel.Size = New System.Drawing.Size(57, 13)
        BedCodeLabel.TabIndex = 3
        BedCodeLabel.Text = "Bed Code:"
        JacuzziLabel.AutoSize = True
        JacuzziLabel.Location = New System.Drawing.Point(9, 70)
        JacuzziLabel.Name = "JacuzziLabel"
        JacuzziLabel.Size = New System.Drawing.Size(45, 13)
        JacuzziLabel.TabIndex = 5
        JacuzziLabel.Text = "Jacuzzi:"
        Private_AccessLabel.AutoSize = True
        Private_AccessLabel.Location = New System.Drawing.Point(9, 100)
        Private_AccessLabel.Name = "Private_AccessLabel"
        Private_AccessLabel.Size = New System.Drawing.Size(80, 13)
        Private_AccessLabel.TabIndex = 7
        Private_AccessLabel.Text = "Private access:"
        FireplaceLabel.AutoSize = True
        FireplaceLabel.Location = New System.Drawing.Point(9, 130)
        FireplaceLabel.Name = "FireplaceLabel"
        FireplaceLabel.Size = New System.Drawing.Size(53, 13)
        FireplaceLabel.TabIndex = 9
        FireplaceLabel.Text = "Fireplace:"
        RoomLabel.AutoSize = True
        RoomLabel.Location = New System.Drawing.Point(12, 13)
        RoomLabel.Name = "RoomLabel"
        RoomLabel.Size = New System.Drawing.Size(38, 13)
        RoomLabel.TabIndex = 10
        RoomLabel.Text = "Room:"
        CodeRoomLabel.AutoSize = True
        CodeRoomLabel.Location = New System.Drawing.Point(9, 156)
        CodeRoomLabel.Name = "CodeRoomLabel"
        CodeRoomLabel.Size = New System.Drawing.Size(66, 13)
        CodeRoomLabel.TabIndex = 11
        CodeRoomLabel.Text = "Code Room:"
        Me.RoomsBindingSource.DataMember = "Rooms"
        Me.RoomsBindingSource.DataSource = Me.CottagesDataSet
        Me.CottagesDataSet.DataSetName = "CottagesDataSet"
        Me.CottagesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.RoomsTableAdapter.ClearBeforeFill = True
        Me.BedCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomsBindingSource, "BedCode", True))
        Me.BedCodeTextBox.Location = New System.Drawing.Point(95, 39)
        Me.BedCodeTextBox.Name = "BedCodeTextBox"
        Me.BedCodeTextBox.Size = New System.Drawing.Size(104, 20)
        Me.BedCodeTextBox.TabIndex = 4
        Me.JacuzziCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RoomsBindingSource, "Jacuzzi", True))
        Me.JacuzziCheckBox.Location = New System.Drawing.Point(95, 65)
        Me.JacuzziCheckBox.Name = "JacuzziCheckBox"
        Me.JacuzziCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.JacuzziCheckBox.TabIndex = 6
        Me.Private_AccessCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RoomsBindingSource, "Private Access", True))
        Me.Private_AccessCheckBox.Location = New System.Drawing.Point(95, 95)
        Me.Private_AccessCheckBox.Name = "Private_AccessCheckBox"
        Me.Private_AccessCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Private_AccessCheckBox.TabIndex = 8
        Me.FireplaceCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.RoomsBindingSource, "Fireplace", True))
        Me.FireplaceCheckBox.Location = New System.Drawing.Point(95, 125)
        Me.FireplaceCheckBox.Name = "FireplaceCheckBox"
        Me.FireplaceCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.FireplaceCheckBox.TabIndex = 10
        Me.RoomComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomsBindingSource, "Room", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.RoomComboBox.DataSource = Me.RoomsBindingSource
        Me.RoomComboBox.DisplayMember = "RoomAndBed"
        Me.RoomComboBox.FormattingEnabled = True
        Me.RoomComboBox.Location = New System.Drawing.Point(95, 12)
        Me.RoomComboBox.Name = "RoomComboBox"
        Me.RoomComboBox.Size = New System.Drawing.Size(104, 21)
        Me.RoomComboBox.TabIndex = 11
        Me.RoomComboBox.ValueMember = "Room"
        Me.CodeRoomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RoomsBindingSource, "CodeRoom", True))
        Me.CodeRoomTextBox.Location = New System.Drawing.Point(95, 153)
        Me.CodeRoomTextBox.Name = "CodeRoomTextBox"
        Me.CodeRoomTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CodeRoomTextBox.TabIndex = 12
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "This expression via a column"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(205, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "displays an expression added to the query"
        Me.Button1.Location = New System.Drawing.Point(12, 189)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 23)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "To Rooms SP"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(115, 194)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(174, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Rooms SP uses a stored procedure"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 300)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(CodeRoomLabel)
        Me.Controls.Add(Me.CodeRoomTextBox)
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
        Me.Name = "roomsForm"
        Me.Text = "Rooms"
        CType(Me.RoomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CottagesDataSet As SeldaRio.CottagesDataSet
    Friend WithEvents RoomsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RoomsTableAdapter As SeldaRio.CottagesDataSetTableAdapters.RoomsTableAdapter
    Friend WithEvents BedCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JacuzziCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Private_AccessCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FireplaceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RoomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CodeRoomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
