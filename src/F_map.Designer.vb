<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_map
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_map))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_discovery = New System.Windows.Forms.TextBox()
        Me.DGV_map = New System.Windows.Forms.DataGridView()
        Me.名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.出处DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.所需技能DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MapBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.MapTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.mapTableAdapter()
        Me.DiscoveryTableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.discoveryTableAdapter()
        CType(Me.DGV_map, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MapBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "发现物"
        '
        'T_discovery
        '
        Me.T_discovery.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_discovery.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_discovery.Location = New System.Drawing.Point(90, 12)
        Me.T_discovery.Name = "T_discovery"
        Me.T_discovery.Size = New System.Drawing.Size(354, 31)
        Me.T_discovery.TabIndex = 1
        '
        'DGV_map
        '
        Me.DGV_map.AllowUserToAddRows = False
        Me.DGV_map.AllowUserToDeleteRows = False
        Me.DGV_map.AllowUserToResizeRows = False
        Me.DGV_map.AutoGenerateColumns = False
        Me.DGV_map.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGV_map.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV_map.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.名称DataGridViewTextBoxColumn, Me.出处DataGridViewTextBoxColumn, Me.所需技能DataGridViewTextBoxColumn})
        Me.DGV_map.DataSource = Me.MapBindingSource
        Me.DGV_map.Location = New System.Drawing.Point(12, 54)
        Me.DGV_map.MultiSelect = False
        Me.DGV_map.Name = "DGV_map"
        Me.DGV_map.ReadOnly = True
        Me.DGV_map.RowHeadersVisible = False
        Me.DGV_map.RowTemplate.Height = 23
        Me.DGV_map.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV_map.Size = New System.Drawing.Size(760, 260)
        Me.DGV_map.TabIndex = 2
        '
        '名称DataGridViewTextBoxColumn
        '
        Me.名称DataGridViewTextBoxColumn.DataPropertyName = "名称"
        Me.名称DataGridViewTextBoxColumn.HeaderText = "地图"
        Me.名称DataGridViewTextBoxColumn.Name = "名称DataGridViewTextBoxColumn"
        Me.名称DataGridViewTextBoxColumn.ReadOnly = True
        Me.名称DataGridViewTextBoxColumn.Width = 160
        '
        '出处DataGridViewTextBoxColumn
        '
        Me.出处DataGridViewTextBoxColumn.DataPropertyName = "出处"
        Me.出处DataGridViewTextBoxColumn.HeaderText = "出处"
        Me.出处DataGridViewTextBoxColumn.Name = "出处DataGridViewTextBoxColumn"
        Me.出处DataGridViewTextBoxColumn.ReadOnly = True
        Me.出处DataGridViewTextBoxColumn.Width = 220
        '
        '所需技能DataGridViewTextBoxColumn
        '
        Me.所需技能DataGridViewTextBoxColumn.DataPropertyName = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.HeaderText = "所需技能"
        Me.所需技能DataGridViewTextBoxColumn.Name = "所需技能DataGridViewTextBoxColumn"
        Me.所需技能DataGridViewTextBoxColumn.ReadOnly = True
        Me.所需技能DataGridViewTextBoxColumn.Width = 120
        '
        'MapBindingSource
        '
        Me.MapBindingSource.DataMember = "map"
        Me.MapBindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MapTableAdapter
        '
        Me.MapTableAdapter.ClearBeforeFill = True
        '
        'DiscoveryTableAdapter
        '
        Me.DiscoveryTableAdapter.ClearBeforeFill = True
        '
        'F_map
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 326)
        Me.Controls.Add(Me.DGV_map)
        Me.Controls.Add(Me.T_discovery)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_map"
        Me.Text = "地图查询"
        CType(Me.DGV_map, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MapBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents T_discovery As TextBox
    Friend WithEvents DGV_map As DataGridView
    Friend WithEvents 名称DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 出处DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 所需技能DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MapBindingSource As BindingSource
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents MapTableAdapter As shipDataSetTableAdapters.mapTableAdapter
    Friend WithEvents DiscoveryTableAdapter As shipDataSetTableAdapters.discoveryTableAdapter
End Class
