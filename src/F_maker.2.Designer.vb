Partial Class F_maker
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DG_Pro As System.Windows.Forms.DataGridView
    Friend WithEvents DG_formula As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_paneling As System.Windows.Forms.ComboBox
    Friend WithEvents CB_GLV As System.Windows.Forms.ComboBox
    Friend WithEvents CB_GSkill2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUD_LV1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LV2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_LV3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_isLight As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isStandard As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isHeavy As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isAdventure As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isTrade As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isBattle As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isSail As System.Windows.Forms.CheckBox
    Friend WithEvents CB_isCombined As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CB_findSkill1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_search As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_order As System.Windows.Forms.ComboBox
    Friend WithEvents LB_shiplist As System.Windows.Forms.ListBox
    Friend WithEvents ShipDataSet As DOL_ShipMaker.shipDataSet
    Friend WithEvents ProListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProListTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.proListTableAdapter
    Friend WithEvents ShipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipTableAdapter
    Friend WithEvents FormulaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormulaTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.formulaTableAdapter
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CB_shiptype As System.Windows.Forms.ComboBox
    Friend WithEvents ShipTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipTypeTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.shipTypeTableAdapter
    Friend WithEvents ProLimitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProLimitTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.proLimitTableAdapter
    Friend WithEvents GlimitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GlimitTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.GlimitTableAdapter
    Friend WithEvents PanelingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PanelingTableAdapter As DOL_ShipMaker.shipDataSetTableAdapters.panelingTableAdapter

End Class
