<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_menu))
        Me.CB_Lang = New System.Windows.Forms.ComboBox()
        Me.B_world = New System.Windows.Forms.Button()
        Me.B_Goods = New System.Windows.Forms.Button()
        Me.B_cityShop = New System.Windows.Forms.Button()
        Me.B_land = New System.Windows.Forms.Button()
        Me.B_trans = New System.Windows.Forms.Button()
        Me.B_NPC = New System.Windows.Forms.Button()
        Me.B_NT = New System.Windows.Forms.Button()
        Me.B_album = New System.Windows.Forms.Button()
        Me.B_ass = New System.Windows.Forms.Button()
        Me.B_book = New System.Windows.Forms.Button()
        Me.B_crewequip = New System.Windows.Forms.Button()
        Me.B_equip = New System.Windows.Forms.Button()
        Me.B_fg = New System.Windows.Forms.Button()
        Me.B_Alchemy = New System.Windows.Forms.Button()
        Me.B_discovery = New System.Windows.Forms.Button()
        Me.B_legacy = New System.Windows.Forms.Button()
        Me.B_pet = New System.Windows.Forms.Button()
        Me.B_star = New System.Windows.Forms.Button()
        Me.B_work = New System.Windows.Forms.Button()
        Me.B_quest = New System.Windows.Forms.Button()
        Me.B_map = New System.Windows.Forms.Button()
        Me.B_maker = New System.Windows.Forms.Button()
        Me.B_hull = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CB_Lang
        '
        Me.CB_Lang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Lang.FormattingEnabled = True
        Me.CB_Lang.Items.AddRange(New Object() {"中文", "繁体", "日文", "EN"})
        Me.CB_Lang.Location = New System.Drawing.Point(12, 12)
        Me.CB_Lang.Name = "CB_Lang"
        Me.CB_Lang.Size = New System.Drawing.Size(256, 20)
        Me.CB_Lang.TabIndex = 0
        '
        'B_world
        '
        Me.B_world.Location = New System.Drawing.Point(12, 44)
        Me.B_world.Name = "B_world"
        Me.B_world.Size = New System.Drawing.Size(125, 26)
        Me.B_world.TabIndex = 1
        Me.B_world.Text = "世界地图"
        Me.B_world.UseVisualStyleBackColor = True
        '
        'B_Goods
        '
        Me.B_Goods.Location = New System.Drawing.Point(143, 44)
        Me.B_Goods.Name = "B_Goods"
        Me.B_Goods.Size = New System.Drawing.Size(125, 26)
        Me.B_Goods.TabIndex = 2
        Me.B_Goods.Text = "交易品"
        Me.B_Goods.UseVisualStyleBackColor = True
        '
        'B_cityShop
        '
        Me.B_cityShop.Location = New System.Drawing.Point(12, 76)
        Me.B_cityShop.Name = "B_cityShop"
        Me.B_cityShop.Size = New System.Drawing.Size(125, 26)
        Me.B_cityShop.TabIndex = 3
        Me.B_cityShop.Text = "城市商店"
        Me.B_cityShop.UseVisualStyleBackColor = True
        '
        'B_land
        '
        Me.B_land.Location = New System.Drawing.Point(143, 76)
        Me.B_land.Name = "B_land"
        Me.B_land.Size = New System.Drawing.Size(125, 26)
        Me.B_land.TabIndex = 4
        Me.B_land.Text = "陆地地图"
        Me.B_land.UseVisualStyleBackColor = True
        '
        'B_trans
        '
        Me.B_trans.Location = New System.Drawing.Point(12, 108)
        Me.B_trans.Name = "B_trans"
        Me.B_trans.Size = New System.Drawing.Size(125, 26)
        Me.B_trans.TabIndex = 5
        Me.B_trans.Text = "名称对照"
        Me.B_trans.UseVisualStyleBackColor = True
        '
        'B_NPC
        '
        Me.B_NPC.Location = New System.Drawing.Point(143, 108)
        Me.B_NPC.Name = "B_NPC"
        Me.B_NPC.Size = New System.Drawing.Size(125, 26)
        Me.B_NPC.TabIndex = 6
        Me.B_NPC.Text = "城市NPC"
        Me.B_NPC.UseVisualStyleBackColor = True
        '
        'B_NT
        '
        Me.B_NT.Location = New System.Drawing.Point(12, 140)
        Me.B_NT.Name = "B_NT"
        Me.B_NT.Size = New System.Drawing.Size(125, 26)
        Me.B_NT.TabIndex = 7
        Me.B_NT.Text = "开拓模拟"
        Me.B_NT.UseVisualStyleBackColor = True
        '
        'B_album
        '
        Me.B_album.Location = New System.Drawing.Point(143, 140)
        Me.B_album.Name = "B_album"
        Me.B_album.Size = New System.Drawing.Size(125, 26)
        Me.B_album.TabIndex = 8
        Me.B_album.Text = "纪念影集"
        Me.B_album.UseVisualStyleBackColor = True
        '
        'B_ass
        '
        Me.B_ass.Location = New System.Drawing.Point(12, 172)
        Me.B_ass.Name = "B_ass"
        Me.B_ass.Size = New System.Drawing.Size(125, 26)
        Me.B_ass.TabIndex = 9
        Me.B_ass.Text = "副官"
        Me.B_ass.UseVisualStyleBackColor = True
        '
        'B_book
        '
        Me.B_book.Location = New System.Drawing.Point(143, 172)
        Me.B_book.Name = "B_book"
        Me.B_book.Size = New System.Drawing.Size(125, 26)
        Me.B_book.TabIndex = 10
        Me.B_book.Text = "配方"
        Me.B_book.UseVisualStyleBackColor = True
        '
        'B_crewequip
        '
        Me.B_crewequip.Location = New System.Drawing.Point(12, 204)
        Me.B_crewequip.Name = "B_crewequip"
        Me.B_crewequip.Size = New System.Drawing.Size(125, 26)
        Me.B_crewequip.TabIndex = 11
        Me.B_crewequip.Text = "船员装备"
        Me.B_crewequip.UseVisualStyleBackColor = True
        '
        'B_equip
        '
        Me.B_equip.Location = New System.Drawing.Point(143, 204)
        Me.B_equip.Name = "B_equip"
        Me.B_equip.Size = New System.Drawing.Size(125, 26)
        Me.B_equip.TabIndex = 12
        Me.B_equip.Text = "装备"
        Me.B_equip.UseVisualStyleBackColor = True
        '
        'B_fg
        '
        Me.B_fg.Location = New System.Drawing.Point(12, 236)
        Me.B_fg.Name = "B_fg"
        Me.B_fg.Size = New System.Drawing.Size(125, 26)
        Me.B_fg.TabIndex = 13
        Me.B_fg.Text = "翻港计算器"
        Me.B_fg.UseVisualStyleBackColor = True
        '
        'B_Alchemy
        '
        Me.B_Alchemy.Location = New System.Drawing.Point(143, 236)
        Me.B_Alchemy.Name = "B_Alchemy"
        Me.B_Alchemy.Size = New System.Drawing.Size(125, 26)
        Me.B_Alchemy.TabIndex = 14
        Me.B_Alchemy.Text = "质变炼金"
        Me.B_Alchemy.UseVisualStyleBackColor = True
        '
        'B_discovery
        '
        Me.B_discovery.Location = New System.Drawing.Point(12, 268)
        Me.B_discovery.Name = "B_discovery"
        Me.B_discovery.Size = New System.Drawing.Size(125, 26)
        Me.B_discovery.TabIndex = 15
        Me.B_discovery.Text = "发现物"
        Me.B_discovery.UseVisualStyleBackColor = True
        '
        'B_legacy
        '
        Me.B_legacy.Location = New System.Drawing.Point(143, 268)
        Me.B_legacy.Name = "B_legacy"
        Me.B_legacy.Size = New System.Drawing.Size(125, 26)
        Me.B_legacy.TabIndex = 16
        Me.B_legacy.Text = "遗产"
        Me.B_legacy.UseVisualStyleBackColor = True
        '
        'B_pet
        '
        Me.B_pet.Location = New System.Drawing.Point(12, 300)
        Me.B_pet.Name = "B_pet"
        Me.B_pet.Size = New System.Drawing.Size(125, 26)
        Me.B_pet.TabIndex = 17
        Me.B_pet.Text = "宠物"
        Me.B_pet.UseVisualStyleBackColor = True
        '
        'B_star
        '
        Me.B_star.Location = New System.Drawing.Point(143, 300)
        Me.B_star.Name = "B_star"
        Me.B_star.Size = New System.Drawing.Size(125, 26)
        Me.B_star.TabIndex = 18
        Me.B_star.Text = "星空调查"
        Me.B_star.UseVisualStyleBackColor = True
        '
        'B_work
        '
        Me.B_work.Location = New System.Drawing.Point(12, 332)
        Me.B_work.Name = "B_work"
        Me.B_work.Size = New System.Drawing.Size(125, 26)
        Me.B_work.TabIndex = 19
        Me.B_work.Text = "职业"
        Me.B_work.UseVisualStyleBackColor = True
        '
        'B_quest
        '
        Me.B_quest.Location = New System.Drawing.Point(143, 332)
        Me.B_quest.Name = "B_quest"
        Me.B_quest.Size = New System.Drawing.Size(125, 26)
        Me.B_quest.TabIndex = 20
        Me.B_quest.Text = "任务"
        Me.B_quest.UseVisualStyleBackColor = True
        '
        'B_map
        '
        Me.B_map.Location = New System.Drawing.Point(12, 364)
        Me.B_map.Name = "B_map"
        Me.B_map.Size = New System.Drawing.Size(125, 26)
        Me.B_map.TabIndex = 21
        Me.B_map.Text = "地图"
        Me.B_map.UseVisualStyleBackColor = True
        '
        'B_maker
        '
        Me.B_maker.Location = New System.Drawing.Point(143, 364)
        Me.B_maker.Name = "B_maker"
        Me.B_maker.Size = New System.Drawing.Size(125, 26)
        Me.B_maker.TabIndex = 22
        Me.B_maker.Text = "造船"
        Me.B_maker.UseVisualStyleBackColor = True
        '
        'B_hull
        '
        Me.B_hull.Location = New System.Drawing.Point(12, 396)
        Me.B_hull.Name = "B_hull"
        Me.B_hull.Size = New System.Drawing.Size(125, 26)
        Me.B_hull.TabIndex = 23
        Me.B_hull.Text = "船体"
        Me.B_hull.UseVisualStyleBackColor = True
        '
        'F_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 434)
        Me.Controls.Add(Me.B_hull)
        Me.Controls.Add(Me.B_maker)
        Me.Controls.Add(Me.B_map)
        Me.Controls.Add(Me.B_quest)
        Me.Controls.Add(Me.B_work)
        Me.Controls.Add(Me.B_star)
        Me.Controls.Add(Me.B_pet)
        Me.Controls.Add(Me.B_legacy)
        Me.Controls.Add(Me.B_discovery)
        Me.Controls.Add(Me.B_Alchemy)
        Me.Controls.Add(Me.B_fg)
        Me.Controls.Add(Me.B_equip)
        Me.Controls.Add(Me.B_crewequip)
        Me.Controls.Add(Me.B_book)
        Me.Controls.Add(Me.B_ass)
        Me.Controls.Add(Me.B_album)
        Me.Controls.Add(Me.B_NT)
        Me.Controls.Add(Me.B_NPC)
        Me.Controls.Add(Me.B_trans)
        Me.Controls.Add(Me.B_land)
        Me.Controls.Add(Me.B_cityShop)
        Me.Controls.Add(Me.B_Goods)
        Me.Controls.Add(Me.B_world)
        Me.Controls.Add(Me.CB_Lang)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_menu"
        Me.Text = "DOL_ShipMaker"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CB_Lang As ComboBox
    Friend WithEvents B_world As Button
    Friend WithEvents B_Goods As Button
    Friend WithEvents B_cityShop As Button
    Friend WithEvents B_land As Button
    Friend WithEvents B_trans As Button
    Friend WithEvents B_NPC As Button
    Friend WithEvents B_NT As Button
    Friend WithEvents B_album As Button
    Friend WithEvents B_ass As Button
    Friend WithEvents B_book As Button
    Friend WithEvents B_crewequip As Button
    Friend WithEvents B_equip As Button
    Friend WithEvents B_fg As Button
    Friend WithEvents B_Alchemy As Button
    Friend WithEvents B_discovery As Button
    Friend WithEvents B_legacy As Button
    Friend WithEvents B_pet As Button
    Friend WithEvents B_star As Button
    Friend WithEvents B_work As Button
    Friend WithEvents B_quest As Button
    Friend WithEvents B_map As Button
    Friend WithEvents B_maker As Button
    Friend WithEvents B_hull As Button
End Class
