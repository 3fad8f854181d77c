<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_maker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are Private, and this flag starts False on every new instance.
    ''' </summary>
    Dim start As Boolean                                                                  '主窗口开始初始化
    ''' <summary>
    ''' The same ReDim Preserve rule applies here: only the last dimension of partIDs can grow while
    ''' keeping its contents.
    ''' </summary>
    Dim partIDs(,) As Int64                                                               '存放部件ID信息
    Dim fsSkill() As Int64                                                                '横帆船限定的舰长技能范围
    ''' <summary>
    ''' The trailing As Int64 types every name in the list. streData and hullData are
    ''' two-dimensional Int64 arrays, and the other two are one-dimensional. None exists until ReDim
    ''' or assignment, and indexing one before that throws NullReferenceException.
    ''' </summary>
    Dim streData(,), streFixData(), strePunishData(), hullData(,) As Int64                '存放船体/耐久/惩罚修正
    Dim GskillData(),Gdata() As Int64                                                     '存放强化内容
    ''' <summary>
    ''' These three are Int32 arrays, unlike the Int64 fields around them. Storing an Int64 value
    ''' into them is a narrowing conversion, which throws OverflowException when the value is
    ''' outside the Int32 range and overflow checks are on.
    ''' </summary>
    Dim Cabin(),Cannon(),Range() As Int32                                                 '存放报错数值
    Dim hold,reqCabin As Int64                                                            '存放控件引用数值
    Dim Lang As String
    ''' <summary>
    ''' Point defaults to (0, 0), which is itself a valid row and column. copyIndex alone therefore
    ''' cannot tell whether anything has been copied, and a separate flag has to carry that.
    ''' </summary>
    Dim copyIndex As Point                                                                '用作格子拷贝的行列坐标
    Dim isCopy,isCut As Boolean                                                           '标记是否复制
    ''' <summary>
    ''' An Int64 field starts at 0, so before the first copy this reads the same as a copied part
    ''' whose ID is 0.
    ''' </summary>
    Dim copyID As Int64                                                                   '被复制的部件ID
    Dim isDrag As Boolean                                                                 '标记是否用拖拽移动数据
    Dim punishTurn As Int64                                                               '惩罚模式
    ''' <summary>
    ''' These arrays are Nothing until filled, and they hold references to combo boxes rather than
    ''' copies. A change made through an element shows on the control itself.
    ''' </summary>
    Dim cb_sails(),cb_backSails(),cb_arms() As ComboBox
    Dim armData(),armIndex() As Int64                                                     '存放船炮和弹药
    ''' <summary>
    ''' These are Int64, so assigning them to an Int32 property such as Width, Top or Left needs a
    ''' narrowing conversion like CInt. That conversion throws OverflowException outside the Int32
    ''' range.
    ''' </summary>
    Dim CR_H,CR_W,formW,formT,formL As Int64
    Const pIDoffset_X As Int64 = -3
    Const pIDoffset_Y As Int64 = 0
    Dim shipName As String                                                                '读取的文件名：船的名字 
    ''' <summary>
    ''' Declared As Object, so the compiler checks nothing about what is stored here. Every reader
    ''' must expect the same shape the loader put in.
    ''' </summary>
    Dim shipData As Object                                                                '读取的数据   
    Dim oldShipNO As Int64
    Dim forlumaPath As String

    ''' <summary>
    ''' String fields hold Nothing until assigned, so check them with String.IsNullOrEmpty before
    ''' calling members on them.
    ''' </summary>
    Dim upFileName, upFilePath, upFileUrl, upFileVerNew, upFileMD5 As String
    Dim XmlFileName, XmlFilePath, XmlFileUrl As String
    Dim verNew As String
    Dim isNewVer As Boolean
    Dim dlStart As Int64
    Dim dlUrl, saveFileName As String

    ''' <summary>
    ''' Both are Object, so nothing stops the two sides of a comparison from holding differently
    ''' shaped data. Both must be filled the same way before they are compared.
    ''' </summary>
    Dim shipA, shipB As Object                                                            '存放历史记录的对比数据

    Dim partTooltips() As String
    Dim perList() As Double
    Dim isViewLimit As Boolean
    Dim streLimit As Int64
    Dim fileLog() As String
    Dim fTitle,verInto As String
    ''' <summary>
    ''' ReDim Preserve can resize only the last dimension of Rec. Whichever dimension grows as steps
    ''' are added must stay last, or the contents have to be copied into a new array by hand.
    ''' </summary>
    Dim Rec(,) As Int64                                                                   '历史记录数据，分两层，第一层存放各个步骤，第二层存放步骤的所有信息，第三个数据为修改类型：0.无改动，1.普通修改，2.加入修改，3.删除修改
    Dim recLocation As Int64
    ''' <summary>
    ''' After ReDim every element of a Boolean array is False. A ReDim without Preserve also clears
    ''' values already set, which matters for isChecked, checkState and panelPicState alike.
    ''' </summary>
    Dim isChecked() As Boolean
    Dim checking As Boolean
    Dim backsailNUM,armNUM As Int64
    Dim online As Boolean
    Dim checkState() As Boolean
    Dim regionList() As String
    Dim panelPicState() As Boolean
    Dim fsCBTooltip As String

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With no charset modifier the Declare uses ANSI, and the alias binds the ANSI entry point
    ''' too. The path is converted to the system ANSI code page, so characters outside that page do
    ''' not reach the file system unchanged. A nonzero result means the path exists.
    ''' </summary>
    Private Declare Function PathFileExists Lib "shlwapi.dll" Alias "PathFileExistsA" (ByVal pszPath As String) As Long


End Class
