<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_hull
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_hull))
        Me.LB_hull = New System.Windows.Forms.ListBox()
        Me.LB_ship = New System.Windows.Forms.ListBox()
        Me.Hull查询BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.Hull查询TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.hull查询TableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Hull查询BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LB_hull
        '
        Me.LB_hull.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_hull.FormattingEnabled = True
        Me.LB_hull.ItemHeight = 24
        Me.LB_hull.Items.AddRange(New Object() {"大型二层桨船", "大型桨船", "大型三层桨船", "东亚大型船体", "东亚大型桨船", "东亚中型船体", "二层甲板型大型船体", "二层甲板型中型船体", "改良东亚大型船体", "改良东亚大型桨船", "公用大型二层桨船", "公用大型桨船", "公用大型三层桨船", "公用二层甲板型大型船体", "公用三层甲板型大型船体", "军官用二层甲板型中型船体", "军官用平甲板型中型船体", "军官用中型桨船", "平甲板型大型船体", "平甲板型小型船体", "平甲板型中型船体", "强化船壳2层大型船体", "强化东亚大型船体", "强化东亚大型桨船", "三层甲板型大型船体", "三层甲板型中型船体", "特制大型二层桨船", "特制二层甲板型大型船体", "通用大型船体  ", "通用大型桨船  ", "通用小型船体  ", "通用小型桨船  ", "通用中型船体  ", "通用中型桨船  ", "小型桨船", "中型桨船", "阿尔戈船专用大型桨船", "古代船复原船体", "蒸汽船专用大型船体", "西班牙改良船体", "葡萄牙改良船体", "威尼斯改良船体", "法兰西改良船体", "英格兰改良船体", "荷兰改良船体", "奥斯曼土耳其改良船体"})
        Me.LB_hull.Location = New System.Drawing.Point(18, 42)
        Me.LB_hull.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LB_hull.Name = "LB_hull"
        Me.LB_hull.Size = New System.Drawing.Size(250, 412)
        Me.LB_hull.TabIndex = 0
        '
        'LB_ship
        '
        Me.LB_ship.DataSource = Me.Hull查询BindingSource
        Me.LB_ship.DisplayMember = "中文"
        Me.LB_ship.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_ship.FormattingEnabled = True
        Me.LB_ship.ItemHeight = 24
        Me.LB_ship.Location = New System.Drawing.Point(279, 42)
        Me.LB_ship.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LB_ship.Name = "LB_ship"
        Me.LB_ship.Size = New System.Drawing.Size(289, 364)
        Me.LB_ship.TabIndex = 1
        '
        'Hull查询BindingSource
        '
        Me.Hull查询BindingSource.DataMember = "hull查询"
        Me.Hull查询BindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Hull查询TableAdapter
        '
        Me.Hull查询TableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "船体列表"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "可造船只"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(279, 430)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(291, 46)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "注：双击船名在造船模拟中显示搜索结果。"
        '
        'F_hull
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 480)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB_ship)
        Me.Controls.Add(Me.LB_hull)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "F_hull"
        Me.Text = "船体查询"
        CType(Me.Hull查询BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LB_hull As ListBox
    Friend WithEvents LB_ship As ListBox
    Friend WithEvents ShipDataSet As shipDataSet
    Friend WithEvents Hull查询BindingSource As BindingSource
    Friend WithEvents Hull查询TableAdapter As shipDataSetTableAdapters.hull查询TableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
