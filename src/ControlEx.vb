''' <summary>
''' 画面共通のボタン
''' </summary>
Public Class ButtonEx
    Inherits Button
End Class

''' <summary>
''' 画面共通のチェックボックス
''' </summary>
Public Class CheckBoxEx
    Inherits CheckBox
End Class

''' <summary>
''' 画面共通のラベル
''' </summary>
Public Class LabelEx
    Inherits Label
End Class

''' <summary>
''' 画面共通のラジオボタン
''' </summary>
Public Class RadioButtonEx
    Inherits RadioButton
End Class
