''' <summary>
''' プレビュー項目(セル)に表示する値の定義。Nameが項目名(TsutiValueManager.Conversionの分岐)、
''' Fieldがその中の欄、Gakiは学期(0:表示中の学期、9:年間)。
''' </summary>
Public Class TsutiValueInfo
    '出欠の記録の集計方法
    Public Enum EnumSumType
        合計でない
        合計でない年間
        範囲指定あり
        範囲指定なし
        該当学期まで
        年間
        リンク年間
    End Enum

    Public Property Gaki As Integer
    Public Property Name As String = String.Empty
    Public Property Field As String = String.Empty
    Public Property SubjectCd As Integer
    Public Property KantenCd As Integer
    Public Property Month As Integer
    Public Property SumType As EnumSumType
    Public Property SyukketsuType As EnumSyukeiType
    Public Property RenNo As Integer
    Public Property Unit As String = String.Empty
    '追加項目のリンク区分(30～34:成績・学習のようす)とリンクコード
    Public Property DataId As Integer
    Public Property DataCode As String = String.Empty
    '学期名のページ番号
    Public Property PageNo As Integer
    '禁則処理して印字する
    Public Property UseKinsokuPrint As Boolean
    '値の元になる設定(出欠の記録の範囲指定)
    Public Property ValueObject As Object

    Public Sub New(ByVal prmSource As TsutiValueInfo)
        Gaki = prmSource.Gaki : Name = prmSource.Name : Field = prmSource.Field
        SubjectCd = prmSource.SubjectCd : KantenCd = prmSource.KantenCd : Month = prmSource.Month
        SumType = prmSource.SumType : SyukketsuType = prmSource.SyukketsuType : RenNo = prmSource.RenNo
        Unit = prmSource.Unit : DataId = prmSource.DataId : DataCode = prmSource.DataCode
        PageNo = prmSource.PageNo : UseKinsokuPrint = prmSource.UseKinsokuPrint : ValueObject = prmSource.ValueObject
    End Sub

    Public Sub New(ByVal intGaki As Integer, ByVal strName As String, Optional ByVal blnKinsoku As Boolean = False)
        Gaki = intGaki
        Name = strName
        UseKinsokuPrint = blnKinsoku
    End Sub

    Public Sub New(ByVal intGaki As Integer, ByVal strName As String, ByVal intPageNo As Integer, ByVal blnKinsoku As Boolean)
        Me.New(intGaki, strName, blnKinsoku)
        PageNo = intPageNo
    End Sub

    ''' <summary>
    ''' 文字サイズ自動調整の設定キー(G_Kinsoku)。項目名_欄名、予備項目＋連番、項目名の順に探し、無ければNothing
    ''' </summary>
    Private Function KinsokuKey() As String
        If G_Kinsoku Is Nothing Then Return Nothing
        For Each strKey As String In New String() {Name & "_" & Field, Name & RenNo.ToString, Name}
            If G_Kinsoku.ContainsKey(strKey) Then Return strKey
        Next
        Return Nothing
    End Function

    Public Function GetAutoFontControl() As Boolean
        Dim strKey As String = KinsokuKey()
        Return strKey IsNot Nothing AndAlso CBool(G_Kinsoku(strKey))
    End Function

    Public Sub SetAutoFontControl(ByVal prmFlag As Boolean)
        Dim strKey As String = KinsokuKey()
        If strKey IsNot Nothing Then G_Kinsoku.SetAutoFontControl(strKey, prmFlag)
    End Sub

    Public Sub SetAutoFontControl(ByVal prmRenNo As Integer, ByVal prmFlag As Boolean)
        If RenNo = prmRenNo Then SetAutoFontControl(prmFlag)
    End Sub

    ''' <summary>
    ''' 項目の表示名。教科に結び付く項目は、G_Gakunenの学年にその教科が無ければ空文字
    ''' </summary>
    Public Overrides Function ToString() As String
        If SubjectCd > 0 AndAlso L_GAKUSYU_YOSU_SUBJECT IsNot Nothing AndAlso (Name = "学習のようす" OrElse DataId = 34) Then
            If String.IsNullOrEmpty(L_GAKUSYU_YOSU_SUBJECT.FindData(G_Gakunen, 1, SubjectCd).SubjectNm) Then Return String.Empty
        End If
        Return If(String.IsNullOrEmpty(Field), Name, Name & "_" & Field)
    End Function
End Class
