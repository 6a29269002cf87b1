Partial Friend Class frmEffectAggregateCondition
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Created anew for each dialog instance rather than shared between instances.
    ''' </summary>
    Dim DisplayCondition As New DisplayConditionType

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The WithEvents control fields below are Nothing until they are assigned, so no control
        ' may be touched before InitializeComponent returns.
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when this is reached from the finalizer, when other managed objects
        ' may already be finalized; components is therefore released only on the True path.
        If Disposing Then
            ' components can be Nothing, so it is checked before the call.
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base form always releases its own resources. It runs last so
        ' the components are released before the base form is torn down.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' Field names carry a group number and an index after the control type. Because the fields are
    ''' Public and WithEvents, renaming one breaks any outside reference and any Handles clause that
    ''' names it.
    ''' </summary>
    Public WithEvents _Combo2_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Check3_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Combo2_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Check3_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Combo3_9 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_9 As System.Windows.Forms.ComboBox
    Public WithEvents _Check3_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Combo2_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo2_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Check3_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check3_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_0 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_0 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_0 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_1 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_1 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_2 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_2 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Combo1_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_5 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_5 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_6 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Combo1_7 As System.Windows.Forms.ComboBox
    Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_8 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_9 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Text2_9 As System.Windows.Forms.TextBox
    Public WithEvents _Text2_3 As System.Windows.Forms.TextBox
    Public WithEvents _Check2_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Text1_3 As System.Windows.Forms.TextBox
    Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Assigning a different Button to one of these WithEvents fields detaches its Handles-based
    ''' handlers from the old button and attaches them to the new one.
    ''' </summary>
    Public WithEvents _Command1_0 As System.Windows.Forms.Button
    Public WithEvents _Command1_1 As System.Windows.Forms.Button
    Public WithEvents _Command1_2 As System.Windows.Forms.Button
    Public WithEvents _Command1_3 As System.Windows.Forms.Button
    Public WithEvents _Combo5_8 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_8 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_7 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_7 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_6 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_6 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_5 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_5 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_4 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo5_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_2 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_1 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo3_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo4_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Combo2_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Label4_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label2_8 As System.Windows.Forms.Label
    Public WithEvents _Label2_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_8 As System.Windows.Forms.Label
    Public WithEvents _Label4_7 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_3 As System.Windows.Forms.Label
    Public WithEvents _Label4_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_5 As System.Windows.Forms.Label
    Public WithEvents _Label4_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check2 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Check3 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Combo1 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo2 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo3 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo4 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Combo5 As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents Label1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label2 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Text1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Text2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Shape1 As VBCommon.Control.RectangleShapeArray
End Class
