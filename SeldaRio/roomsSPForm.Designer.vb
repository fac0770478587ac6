<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class roomsSPForm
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
        Me.CottagesDataSet1 = New SeldaRio.CottagesDataSet1
        Me.StoredProcedure1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StoredProcedure1TableAdapter = New SeldaRio.CottagesDataSet1TableAdapters.StoredProcedure1TableAdapter
        Me.StoredProcedure1DataGridView = New System.Windows.Forms.DataGridView
        CType(Me.CottagesDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredProcedure1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StoredProcedure1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.CottagesDataSet1.DataSetName = "CottagesDataSet1"
        Me.CottagesDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.StoredProcedure1BindingSource.DataMember = "StoredProcedure1"
        Me.StoredProcedure1BindingSource.DataSource = Me.CottagesDataSet1
        Me.StoredProcedure1TableAdapter.ClearBeforeFill = True
        Me.StoredProcedure1DataGridView.AllowUserToAddRows = False
        Me.StoredProcedure1DataGridView.DataSource = Me.StoredProcedure1BindingSource
        Me.StoredProcedure1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StoredProcedure1DataGridView.Location = New System.Drawing.Point(0, 0)
        Me.StoredProcedure1DataGridView.Name = "StoredProcedure1DataGridView"
        Me.StoredProcedure1DataGridView.Size = New System.Drawing.Size(517, 300)
        Me.StoredProcedure1DataGridView.TabIndex = 0
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(517, 300)
        Me.Controls.Add(Me.StoredProcedure1DataGridView)
        Me.Name = "roomsSPForm"
        Me.Text = "Rooms SP"
        CType(Me.CottagesDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredProcedure1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StoredProcedure1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CottagesDataSet1 As SeldaRio.CottagesDataSet1
    Friend WithEvents StoredProcedure1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StoredProcedure1TableAdapter As SeldaRio.CottagesDataSet1TableAdapters.StoredProcedure1TableAdapter
    Friend WithEvents StoredProcedure1DataGridView As System.Windows.Forms.DataGridView
End Class
