Option Strict Off
Option Explicit On

Imports VBCommon.Control.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmConditionDetail
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナでサポートされているコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Unlike the WithEvents fields below it, this is a plain public field, so no Handles clause
    ''' can bind to it, and any code holding the form can replace the instance.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' These fields are declared WithEvents. Assigning a new control to one of them moves its
    ''' Handles-clause handlers to the new instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents _Command1_4 As System.Windows.Forms.Button
    ''' <summary>
    ''' The _Label2_ suffixes are neither contiguous nor in ascending order across the declarations
    ''' (12, 11, 1, 4, 6 and so on). Code that addresses these labels by number has to use the
    ''' suffix itself, not their position in the declarations.
    ''' </summary>
    Friend WithEvents _Label2_12 As System.Windows.Forms.Label
    Friend WithEvents _Label2_11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four _Text1_ boxes are the only indexed run declared in ascending order, 0 through 3. A
    ''' loop over 0 to 3 therefore reaches them in the same order they appear here.
    ''' </summary>
    Friend WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Friend WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Friend WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Friend WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Friend WithEvents _Label2_1 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents _Label2_6 As System.Windows.Forms.Label
    Friend WithEvents _Label2_2 As System.Windows.Forms.Label
    Friend WithEvents _Label2_7 As System.Windows.Forms.Label
    Friend WithEvents _Label2_3 As System.Windows.Forms.Label
    Friend WithEvents _Label2_5 As System.Windows.Forms.Label
    Friend WithEvents _Label2_8 As System.Windows.Forms.Label
    Friend WithEvents _Label2_9 As System.Windows.Forms.Label
    Friend WithEvents _Label2_10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring a GroupBox field does not place any control inside it. A GroupBox only contains
    ''' the controls that have been added to its Controls collection.
    ''' </summary>
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The number at the end of a TabPage name does not set where the page appears. A TabControl
    ''' shows its pages in the order they sit in its TabPages collection, so TabPage7 need not be
    ''' the eighth page.
    ''' </summary>
    Friend WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents _Label2_13 As System.Windows.Forms.Label
    Friend WithEvents _Label2_50 As System.Windows.Forms.Label
    Friend WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The _Label3_ family runs from 12 down to 0 here and continues with 13, 14 and 15 further on,
    ''' which gives sixteen labels with suffixes 0 through 15.
    ''' </summary>
    Friend WithEvents _Label3_12 As System.Windows.Forms.Label
    Friend WithEvents _Label3_11 As System.Windows.Forms.Label
    Friend WithEvents _Label3_10 As System.Windows.Forms.Label
    Friend WithEvents _Label3_9 As System.Windows.Forms.Label
    Friend WithEvents _Label3_8 As System.Windows.Forms.Label
    Friend WithEvents _Label3_7 As System.Windows.Forms.Label
    Friend WithEvents _Label3_6 As System.Windows.Forms.Label
    Friend WithEvents _Label3_5 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents _Label2_22 As System.Windows.Forms.Label
    Friend WithEvents _Label2_32 As System.Windows.Forms.Label
    Friend WithEvents _Label2_33 As System.Windows.Forms.Label
    Friend WithEvents _Label2_41 As System.Windows.Forms.Label
    Friend WithEvents _Label2_44 As System.Windows.Forms.Label
    ''' <summary>
    ''' These three labels complete the _Label3_ range above 12. Any loop meant to cover that whole
    ''' family must run up to 15, not stop at 12.
    ''' </summary>
    Friend WithEvents _Label3_13 As System.Windows.Forms.Label
    Friend WithEvents _Label3_14 As System.Windows.Forms.Label
    Friend WithEvents _Label3_15 As System.Windows.Forms.Label
    ''' <summary>
    ''' The sixteen _Text2_ boxes are declared in runs of four next to each _Frame2_ box (0-3, 4-7,
    ''' 8-11, 12-15), so run n starts at 4 × n; for example, run 2 starts at 8.
    ''' </summary>
    Friend WithEvents _Text2_3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Within each run the _Text2_ suffixes are shuffled. The first run is declared as 3, 2, 1, 0,
    ''' the second as 7, 6, 4, 5, and the third as 11, 10, 9, 8.
    ''' </summary>
    Friend WithEvents _Text2_2 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_1 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One label in each declared group is numbered 45 plus the group's position. Group 0 has 45,
    ''' group 1 has 46, and group 2 has 47.
    ''' </summary>
    Friend WithEvents _Label2_45 As System.Windows.Forms.Label
    Friend WithEvents _Label2_14 As System.Windows.Forms.Label
    Friend WithEvents _Label2_17 As System.Windows.Forms.Label
    Friend WithEvents _Label2_16 As System.Windows.Forms.Label
    Friend WithEvents _Label2_15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each _Frame2_ box is declared after its four text boxes and five labels. _Frame2_0 therefore
    ''' follows _Text2_0 to _Text2_3 and _Label2_45 through _Label2_15.
    ''' </summary>
    Friend WithEvents _Frame2_0 As System.Windows.Forms.GroupBox
    Friend WithEvents _Text2_7 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_6 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_4 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_5 As System.Windows.Forms.TextBox
    Friend WithEvents _Label2_46 As System.Windows.Forms.Label
    Friend WithEvents _Label2_21 As System.Windows.Forms.Label
    Friend WithEvents _Label2_20 As System.Windows.Forms.Label
    Friend WithEvents _Label2_19 As System.Windows.Forms.Label
    Friend WithEvents _Label2_18 As System.Windows.Forms.Label
    Friend WithEvents _Frame2_1 As System.Windows.Forms.GroupBox
    Friend WithEvents _Text2_11 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_10 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_9 As System.Windows.Forms.TextBox
    Friend WithEvents _Text2_8 As System.Windows.Forms.TextBox
    Friend WithEvents _Label2_47 As System.Windows.Forms.Label
    Friend WithEvents _Label2_31 As System.Windows.Forms.Label
    Friend WithEvents _Label2_30 As System.Windows.Forms.Label
    Friend WithEvents _Label2_29 As System.Windows.Forms.Label
    Friend WithEvents _Label2_28 As System.Windows.Forms.Label
    Friend WithEvents _Frame2_2 As System.Windows.Forms.GroupBox
    Friend WithEvents _SSTab1_TabPage7 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The four _Combo6_ boxes are declared in descending order, 3 to 0. Under Option Strict Off,
    ''' reading their SelectedItem yields an Object that is converted late, at run time.
    ''' </summary>
    Friend WithEvents _Combo6_3 As System.Windows.Forms.ComboBox
    Friend WithEvents _Combo6_2 As System.Windows.Forms.ComboBox
    Friend WithEvents _Combo6_1 As System.Windows.Forms.ComboBox
    Friend WithEvents _Combo6_0 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' These three labels carry no underscore index, so they belong to no numbered family. Code has
    ''' to reach them by name rather than by suffix.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
#End Region

    '----------------------------------------
    ' モジュール変数
    '----------------------------------------
    ' 編集モード用フラグ
    Private frmConditionDetail_edit_mode As Boolean

    ' 成度結果用変数
    Private KyuSuList1() As String
    ''' <summary>
    ''' Like KyuSuList1, this array is declared without bounds and stays Nothing until it is ReDim'd
    ''' or assigned. UBound or indexing before that throws, so callers check for Nothing first.
    ''' </summary>
    Private KyuSuList2() As String

    ' 成度選択用変数
    Private seidoDataSource As Object

    'グリッドの入力上限
    Private GridMaxInputLength As Integer
End Class
