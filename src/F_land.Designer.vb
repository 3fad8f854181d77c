<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_land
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_land))
        Me.LB_list = New System.Windows.Forms.ListBox()
        Me.Land查询BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipDataSet = New DOL_ShipMaker.shipDataSet()
        Me.T_search = New System.Windows.Forms.TextBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.L_noPic1 = New System.Windows.Forms.Label()
        Me.L_noPic2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Land_查询TableAdapter = New DOL_ShipMaker.shipDataSetTableAdapters.Land_查询TableAdapter()
        CType(Me.Land查询BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LB_list
        '
        Me.LB_list.DataSource = Me.Land查询BindingSource
        Me.LB_list.DisplayMember = "中文"
        Me.LB_list.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LB_list.FormattingEnabled = True
        Me.LB_list.ItemHeight = 15
        Me.LB_list.Location = New System.Drawing.Point(12, 59)
        Me.LB_list.Name = "LB_list"
        Me.LB_list.Size = New System.Drawing.Size(252, 334)
        Me.LB_list.TabIndex = 0
        Me.LB_list.ValueMember = "ID"
        '
        'Land查询BindingSource
        '
        Me.Land查询BindingSource.DataMember = "Land 查询"
        Me.Land查询BindingSource.DataSource = Me.ShipDataSet
        '
        'ShipDataSet
        '
        Me.ShipDataSet.DataSetName = "shipDataSet"
        Me.ShipDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_search
        '
        Me.T_search.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.T_search.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.T_search.Location = New System.Drawing.Point(12, 32)
        Me.T_search.Name = "T_search"
        Me.T_search.Size = New System.Drawing.Size(252, 23)
        Me.T_search.TabIndex = 1
        '
        'PB1
        '
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Location = New System.Drawing.Point(6, 18)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(360, 360)
        Me.PB1.TabIndex = 2
        Me.PB1.TabStop = False
        '
        'PB2
        '
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Location = New System.Drawing.Point(6, 379)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(360, 360)
        Me.PB2.TabIndex = 3
        Me.PB2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "搜索"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L_noPic1)
        Me.GroupBox1.Controls.Add(Me.L_noPic2)
        Me.GroupBox1.Controls.Add(Me.PB1)
        Me.GroupBox1.Controls.Add(Me.PB2)
        Me.GroupBox1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(270, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(372, 745)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "地图"
        '
        'L_noPic1
        '
        Me.L_noPic1.AutoSize = True
        Me.L_noPic1.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_noPic1.Location = New System.Drawing.Point(44, 171)
        Me.L_noPic1.Name = "L_noPic1"
        Me.L_noPic1.Size = New System.Drawing.Size(290, 45)
        Me.L_noPic1.TabIndex = 7
        Me.L_noPic1.Text = "服务器/本地无图片"
        Me.L_noPic1.Visible = False
        '
        'L_noPic2
        '
        Me.L_noPic2.AutoSize = True
        Me.L_noPic2.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.L_noPic2.Location = New System.Drawing.Point(44, 540)
        Me.L_noPic2.Name = "L_noPic2"
        Me.L_noPic2.Size = New System.Drawing.Size(290, 45)
        Me.L_noPic2.TabIndex = 7
        Me.L_noPic2.Text = "服务器/本地无图片"
        Me.L_noPic2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(273, 762)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(343, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "注意：联网状态会自动下载指定地图。下载过的不会重复下载。"
        '
        'Land_查询TableAdapter
        '
        Me.Land_查询TableAdapter.ClearBeforeFill = True
        '
        'F_land
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 781)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_search)
        Me.Controls.Add(Me.LB_list)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_land"
        Me.Text = "陆地地图"
        CType(Me.Land查询BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LB_list As System.Windows.Forms.ListBox
    Friend WithEvents T_search As System.Windows.Forms.TextBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents L_noPic1 As System.Windows.Forms.Label
    Friend WithEvents L_noPic2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Land查询BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Land_查询TableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.Land_查询TableAdapter
End Class
