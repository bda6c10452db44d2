''' <summary>
''' 表面のレイアウト設定画面
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class F_HensyuHyo1
    Inherits TsutiSubForm

    ''' <summary>
    ''' Holds designer-declared controls and state for this TsutiSubForm partial; WithEvents lets
    ''' Handles clauses bind to the combo box and check box.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbJidoFuriganaKintoWari As System.Windows.Forms.ComboBox
    Friend WithEvents TsutiCheckBox2 As TsutiCheckBox

    Public Property パターン As mdlDefine.EnumPattern
    Private _LoadFlag As Boolean

End Class
