<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTariffGroup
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
        Me.DsTariff_11 = New TariffDll.dsTariff_1()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TblTariffGroupBindingSource = New TariffDll.BindingSourceStandIn(Me.components)
        Me.TblTariffGroupTableAdapter = New TariffDll.dsTariff_1TableAdapters.tblTariffGroupTableAdapter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TTariffCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tb_Procedure = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        Me.tb_Basic = New DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn()
        CType(Me.DsTariff_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTariffGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsTariff_11
        '
        Me.DsTariff_11.DataSetName = "dsTariff_1"
        Me.DsTariff_11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TTariffCodeDataGridViewTextBoxColumn, Me.DesDataGridViewTextBoxColumn, Me.tb_Procedure, Me.tb_Basic})
        Me.DataGridView1.DataSource = Me.TblTariffGroupBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(24, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(842, 352)
        Me.DataGridView1.TabIndex = 0
        '
        'TblTariffGroupBindingSource
        '
        Me.TblTariffGroupBindingSource.DataMember = "tblTariffGroup"
        Me.TblTariffGroupBindingSource.DataSource = Me.DsTariff_11
        '
        'TblTariffGroupTableAdapter
        '
        Me.TblTariffGroupTableAdapter.ClearBeforeFill = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 390)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(911, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel1.Text = "..."
        '
        'TTariffCodeDataGridViewTextBoxColumn
        '
        Me.TTariffCodeDataGridViewTextBoxColumn.DataPropertyName = "tTariffCode"
        Me.TTariffCodeDataGridViewTextBoxColumn.HeaderText = "Tariff"
        Me.TTariffCodeDataGridViewTextBoxColumn.Name = "TTariffCodeDataGridViewTextBoxColumn"
        '
        'DesDataGridViewTextBoxColumn
        '
        Me.DesDataGridViewTextBoxColumn.DataPropertyName = "Des"
        Me.DesDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DesDataGridViewTextBoxColumn.Name = "DesDataGridViewTextBoxColumn"
        Me.DesDataGridViewTextBoxColumn.ReadOnly = True
        Me.DesDataGridViewTextBoxColumn.Width = 300
        '
        'tb_Procedure
        '
        Me.tb_Procedure.DataPropertyName = "Type_Procedure"
        Me.tb_Procedure.HeaderText = "Type_Procedure"
        Me.tb_Procedure.Name = "tb_Procedure"
        Me.tb_Procedure.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tb_Procedure.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.tb_Procedure.Width = 200
        '
        'tb_Basic
        '
        Me.tb_Basic.DataPropertyName = "Type_Basic"
        Me.tb_Basic.HeaderText = "Type_Basic"
        Me.tb_Basic.Name = "tb_Basic"
        Me.tb_Basic.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tb_Basic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.tb_Basic.Width = 200
        '
        'frmTariffGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(911, 412)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmTariffGroup"
        Me.Text = "Maintain Tariff Groupings"
        CType(Me.DsTariff_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTariffGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsTariff_11 As TariffDll.dsTariff_1
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TblTariffGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTariffGroupTableAdapter As TariffDll.dsTariff_1TableAdapters.tblTariffGroupTableAdapter
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TTariffCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tb_Procedure As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
    Friend WithEvents tb_Basic As DataGridViewAutoFilter.DataGridViewAutoFilterTextBoxColumn
End Class
