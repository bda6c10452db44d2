Public Class TsutiSystem
    Public Property FontName As String
    Public Property TsutiName As String
    Public Property TsutiNameDefault As String
    Public Property TsutiNameFile As String
    Public Property SyoshikiSave As Integer
    Public Property Zoom As Single
    Public Property Gakisei As mdlDefine.EnumGakisei
    Public Property Gaki As Integer
    Public Property PaperType As mdlDefine.EnumPaperType
    Public Property blnMasDisp As Boolean
    Public Property strYobi1 As String
    Public Property strYobi2 As String
    Public Property strYobi3 As String
    ''' <summary>
    ''' WriteXML reads indices 1 to 6 of this list, so it must keep at least seven entries.
    ''' </summary>
    Public Property KakuteiFlg As New List(Of Boolean)
    Public Property Help As String
    Public Property Nendo As String

    Public Property IsGroup As Integer = 0  '0:未作成 1:作成
    Public Property GroupName As String = String.Empty  'グループ名
    Public Property Children As String = String.Empty  '子供

    ''' <summary>
    ''' Builds the Help text by appending lines; Help starts as Nothing, which VB string
    ''' concatenation treats as an empty string.
    ''' </summary>
    Sub New()
        Dim i As Integer
        Help = Help & "罫線…罫線を設定します。" & vbCrLf
        Help = Help & "テキスト…固定文字列の設定とクリアを行います。" & vbCrLf
        Help = Help & "　ここで、文字列の設定・クリアを行うと、リンクは解除されます。" & vbCrLf
        Help = Help & "セルの結合…セルを結合します。" & vbCrLf
        Help = Help & "セルの結合解除…セルを結合解除します。" & vbCrLf
        Help = Help & "文字位置…縦位置と横位置を設定します。" & vbCrLf
        Help = Help & "フォント…フォント名とフォントサイズと縦表示有無の設定を行います。" & vbCrLf
        Help = Help & "リセット…表を作成し直します。設定した内容等はクリアされます。" & vbCrLf
        Help = Help & "※セルを範囲指定している場合は、全てのセルに設定値が適用されます。" & vbCrLf
        Help = Help & vbCrLf
        Help = Help & "◆列見出し・行見出しをドラッグするとセルの幅・高さが変更されます。" & vbCrLf

        ' Adds seven False entries, indices 0 to 6, so every index WriteXML reads exists; index 0
        ' is filled but never written.
        For i = 0 To 6
            KakuteiFlg.Add(False)
        Next
    End Sub

    ''' <summary>
    ''' Creates a SYSTEM element under prmParent and writes the settings into it; TsutiNameDefault,
    ''' TsutiNameFile, SyoshikiSave, strYobi1 to strYobi3 and this object's Nendo property are not
    ''' written.
    ''' </summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement)
        Dim ElmThis As System.Xml.XmlElement

        ElmThis = XML.WriteTag(prmParent, "SYSTEM", -1)

        XML.WriteProperty(ElmThis, "FontName", FontName, -1)
        XML.WriteProperty(ElmThis, "TsutiName", TsutiName, -1)
        XML.WriteProperty(ElmThis, "Gaki", Gaki, -1)
        XML.WriteProperty(ElmThis, "Gakisei", Gakisei, -1)
        XML.WriteProperty(ElmThis, "PaperType", PaperType, -1)
        XML.WriteProperty(ElmThis, "blnMasDisp", blnMasDisp, -1)
        XML.WriteProperty(ElmThis, "Help", Help, -1)
        ' The saved year comes from the shared global G_Nendo, not from the Nendo property, so
        ' setting Nendo here has no effect on the output.
        XML.WriteProperty(ElmThis, "Nendo", ComShare.GL.clsGlobal.G_Nendo, -1)
        XML.WriteProperty(ElmThis, "Zoom", Zoom, -1)
        ' Each flag passes its list index as the last argument, where the other properties pass
        ' -1.
        For i As Integer = 1 To 6
            XML.WriteProperty(ElmThis, "KakuteiFlg", KakuteiFlg.Item(i), i)
        Next
        XML.WriteProperty(ElmThis, "IsGroup", IsGroup, -1)
        XML.WriteProperty(ElmThis, "GroupName", GroupName, -1)
        XML.WriteProperty(ElmThis, "Children", Children, -1)
    End Sub

End Class
