''' <summary>
''' 追加項目(文章・画像・線・表・図形)の1件。位置は保存時の縮尺(図形の半分)。
''' 表はRow・Column・Cellsに行高・列幅・セルを持ち、セルのリンク(Field)はTsuikaDataInfoのコードで引く。
''' </summary>
Public Class TsutiTsuikaDetail
    Public Property Nen As Integer
    Public Property Name As String = String.Empty
    Public Property Type As EnumTsuikaType
    Public Property Page As Integer
    Public Property Hyoji As Boolean = True
    Public Property Left As Integer
    Public Property Top As Integer
    Public Property Width As Integer
    Public Property Height As Integer
    Public Property FontName As String
    Public Property FontSize As Single = 10
    Public Property Bold As Boolean
    Public Property Italic As Boolean
    Public Property UnderLine As Boolean
    Public Property Text As String = String.Empty
    Public Property TextAlign As ContentAlignment = ContentAlignment.TopLeft
    Public Property Vertical As Boolean
    Public Property KeisenUmu As Boolean
    Public Property KeisenType As New TsutiKeisenType
    Public Property HoseiW As Integer
    Public Property HoseiH As Integer
    Public Property HKintoWarituke As Integer = -1
    Public Property VKintoWarituke As Integer = -1
    '画像(Setting 0:保存済み 1:追加 2:リンク画像)
    Public Property FileName As String = String.Empty
    Public Property AddFileName As String = String.Empty
    Public Property Setting As Integer
    '表
    Public Property RowCount As Integer
    Public Property ColumnCount As Integer
    Public Property Row As New TsutiAutoList(Of TsutiTableRow)
    Public Property Column As New TsutiAutoList(Of TsutiTableColumn)
    Public Property Cells As New TsutiAutoList(Of TsutiTableCell)
    Public Property Texts As New List(Of String)
    Public Property ENT As Entity = Nothing

    Public Sub New(ByVal intNen As Integer)
        Nen = intNen
    End Sub

    ''' <summary>表のセル(図形のセル)</summary>
    Public ReadOnly Property CellsEx As Entity.EntityCells
        Get
            Return ENT.Cells
        End Get
    End Property

    ''' <summary>ページの名前を付けた一意な名前(○○_追加_日時)</summary>
    Public Sub SetName(ByVal intPageNo As Integer)
        Name = {"全体", "表紙", "学習", "生活", "修了証"}(Math.Min(Math.Max(intPageNo, 0), 4)) & "_追加_" & Now.ToString("yyyyMMddHHmmssfff")
    End Sub

    ''' <summary>種類の無い古いデータの種類を内容から決める</summary>
    Public Sub ConvertType()
        If Type <> 0 Then Exit Sub
        Type = If(Not String.IsNullOrEmpty(FileName), EnumTsuikaType.Image, If(RowCount > 0, EnumTsuikaType.Table, EnumTsuikaType.Text))
    End Sub

    ''' <summary>設定を図形に反映する。表のセルは図形に無いときだけRow・Column・Cellsから作る</summary>
    Public Sub UpdateEntity()
        If ENT Is Nothing Then Exit Sub
        ENT.BasicEntity = False
        ENT.Visible = Hyoji
        ENT.FontName = If(String.IsNullOrEmpty(FontName), G_System.SYSTEM.FontName, FontName)
        ENT.FontSize = FontSize
        ENT.Bold = Bold : ENT.Italic = Italic : ENT.UnderLine = UnderLine
        ENT.Text = Text
        ENT.Alignment = TextAlign
        ENT.Vertical = Vertical
        ENT.Keisen = KeisenUmu
        ENT.KeisenType = New TsutiKeisenType(KeisenType)
        ENT.LineWeight = KeisenType.Top
        ENT.HKintoWarituke = HKintoWarituke
        ENT.VKintoWarituke = VKintoWarituke
        Select Case Type
            Case EnumTsuikaType.Image
                If Setting = 2 OrElse Text = C_LinkImage Then
                    ENT.EntityType = Entity.図形タイプ.リンク画像
                Else
                    ENT.EntityType = Entity.図形タイプ.イメージ
                    ENT.ZoomImage = True
                    ENT.ImageFile = If(Setting = 1, AddFileName, If(String.IsNullOrEmpty(FileName), String.Empty, GetImageFileName(FileName)))
                End If
            Case EnumTsuikaType.Line : ENT.EntityType = Entity.図形タイプ.罫線
            Case EnumTsuikaType.Rectangle : ENT.EntityType = Entity.図形タイプ.四角
            Case EnumTsuikaType.Circle : ENT.EntityType = Entity.図形タイプ.円
            Case EnumTsuikaType.RectangleR : ENT.EntityType = Entity.図形タイプ.Ｒ四角
            Case EnumTsuikaType.Table
                ENT.EntityType = Entity.図形タイプ.表
                If ENT.Cells.Rows = 0 Then MakeCells()
            Case Else : ENT.EntityType = Entity.図形タイプ.ラベル
        End Select
    End Sub

    ''' <summary>保存した行高・列幅・セルから図形のセルを作る</summary>
    Private Sub MakeCells()
        ENT.Cells.UseCellKeisen = True
        ENT.Cells.Initialize(RowCount, ColumnCount)
        For i As Integer = 0 To RowCount - 1
            ENT.Cells.RowHeight(i) = CInt(Row(i).Height * 2)
            ENT.Cells.Visible(i) = Row(i).Hyoji OrElse Row(i).Height > 0
        Next
        For i As Integer = 0 To ColumnCount - 1
            ENT.Cells.ColWidth(i) = CInt(Column(i).Width * 2)
        Next
        For Each cel As TsutiTableCell In Cells
            If cel.Row >= RowCount OrElse cel.Column >= ColumnCount Then Continue For
            Dim objCell As Entity.CellInfo = ENT.Cells.Item(cel.Row, cel.Column)
            objCell.FontName = If(String.IsNullOrEmpty(cel.FontName), ENT.FontName, cel.FontName)
            objCell.FontSize = cel.FontSize
            objCell.Bold = InStr(cel.FontStyle, "B") > 0 : objCell.Italic = InStr(cel.FontStyle, "I") > 0 : objCell.UnderLine = InStr(cel.FontStyle, "U") > 0
            objCell.Alignment = cel.TextAlign
            objCell.Text = cel.Text
            objCell.Vertical = (cel.TextHoko = EnumTateYoko.Tate)
            objCell.Keisen = cel.KeisenUmu
            objCell.KeisenType = New TsutiKeisenType(cel.KeisenType)
            If cel.RowSpan > 1 Then objCell.RowSpan = cel.RowSpan
            If cel.ColumnSpan > 1 Then objCell.ColSpan = cel.ColumnSpan
            If cel.LinkFlg Then objCell.ValueInfo = TsuikaDataInfo.FindLink(Nen, cel.Field)
        Next
    End Sub

    ''' <summary>図形の位置・大きさと表のセルを保存用の値に写す</summary>
    Private Sub SyncEntity()
        If ENT Is Nothing Then Exit Sub
        Left = CInt(ENT.Location.X / 2) : Top = CInt(ENT.Location.Y / 2)
        Width = CInt(ENT.Size.Width / 2) : Height = CInt(ENT.Size.Height / 2)
        If Type <> EnumTsuikaType.Table OrElse ENT.Cells.Rows = 0 Then Exit Sub
        If Not ENT.Cells.Calculated Then ENT.Cells.CalculateCellSize(ENT.Size)
        RowCount = ENT.Cells.Rows : ColumnCount = ENT.Cells.Cols
        Row.Clear() : Column.Clear() : Cells.Clear()
        For i As Integer = 0 To RowCount - 1
            Row(i).SizeType = SizeType.Absolute
            Row(i).Height = CSng(ENT.Cells.DrawHeight(i) / 2)
            Row(i).Hyoji = ENT.Cells.Visible(i)
        Next
        For i As Integer = 0 To ColumnCount - 1
            Column(i).SizeType = SizeType.Absolute
            Column(i).Width = CSng(ENT.Cells.DrawWidth(i) / 2)
        Next
        For r As Integer = 0 To RowCount - 1
            For c As Integer = 0 To ColumnCount - 1
                Dim objCell As Entity.CellInfo = ENT.Cells.Item(r, c)
                Cells.Add(New TsutiTableCell With {.Row = r, .Column = c, .FontName = objCell.FontName, .FontSize = objCell.FontSize, _
                    .FontStyle = If(objCell.Bold, "B", "") & If(objCell.Italic, "I", "") & If(objCell.UnderLine, "U", ""), _
                    .TextAlign = objCell.Alignment, .Text = objCell.Text, .TextHoko = If(objCell.Vertical, EnumTateYoko.Tate, EnumTateYoko.Yoko), _
                    .KeisenUmu = objCell.Keisen, .KeisenType = If(objCell.KeisenType Is Nothing, New TsutiKeisenType, New TsutiKeisenType(objCell.KeisenType)), _
                    .RowSpan = objCell.RowSpan, .ColumnSpan = objCell.ColSpan, .LinkFlg = objCell.ValueInfo IsNot Nothing, _
                    .Field = If(objCell.ValueInfo Is Nothing, String.Empty, TsuikaDataInfo.GetCode(objCell.ValueInfo))})
            Next
        Next
    End Sub

    ''' <summary>３学期のリンクを外す(２学期制にしたとき)</summary>
    Public Sub RemoveGaki3LinkItem()
        For Each cel As TsutiTableCell In Cells ' 読み込んだだけの表(図形はまだ無い)
            If cel.LinkFlg AndAlso TsuikaDataInfo.FindLink(Nen, cel.Field)?.Gaki = 3 Then cel.LinkFlg = False
        Next
        If ENT Is Nothing Then Exit Sub
        For Each objCell As Entity.CellInfo In ENT.Cells
            If objCell.ValueInfo IsNot Nothing AndAlso objCell.ValueInfo.Gaki = 3 Then objCell.ValueInfo = Nothing
        Next
    End Sub

    ''' <summary>TsuikaDetailタグの中に書き出す。追加した画像はここで画像フォルダに保存する</summary>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As XmlElement, ByVal blnOverWrite As Boolean)
        SyncEntity()
        If Type = EnumTsuikaType.Image AndAlso Setting = 1 AndAlso Not String.IsNullOrEmpty(AddFileName) Then
            If Not String.IsNullOrEmpty(FileName) Then DeleteImage(FileName)
            FileName = SaveImage(AddFileName, Nen, "tsuika")
            Setting = 0
        End If
        For Each strName As String In New String() {"Name", "Type", "Page", "Hyoji", "Left", "Top", "Width", "Height", "FontName", "FontSize", _
                                                    "Bold", "Italic", "UnderLine", "Text", "TextAlign", "Vertical", "KeisenUmu", "HoseiW", "HoseiH", _
                                                    "HKintoWarituke", "VKintoWarituke", "FileName", "Setting", "RowCount", "ColumnCount"}
            XML.WriteProperty(prmParent, strName, CallByName(Me, strName, CallType.Get))
        Next
        KeisenType.WriteXML(XML, prmParent, "KeisenType")
        For i As Integer = 0 To Row.Count - 1
            Dim e As XmlElement = XML.WriteTag(prmParent, "Row", i)
            XML.WriteProperty(e, "SizeType", Row(i).SizeType)
            XML.WriteProperty(e, "Height", Row(i).Height)
            XML.WriteProperty(e, "Hyoji", Row(i).Hyoji)
        Next
        For i As Integer = 0 To Column.Count - 1
            Dim e As XmlElement = XML.WriteTag(prmParent, "Column", i)
            XML.WriteProperty(e, "SizeType", Column(i).SizeType)
            XML.WriteProperty(e, "Width", Column(i).Width)
            XML.WriteProperty(e, "Hyoji", Column(i).Hyoji)
        Next
        For i As Integer = 0 To Cells.Count - 1
            Dim e As XmlElement = XML.WriteTag(prmParent, "Cells", i)
            For Each strName As String In New String() {"Row", "Column", "FontName", "FontSize", "FontStyle", "TextAlign", "Text", "TextHoko", _
                                                        "KeisenUmu", "Field", "LinkFlg", "RowSpan", "ColumnSpan"}
                XML.WriteProperty(e, strName, CallByName(Cells(i), strName, CallType.Get))
            Next
            Cells(i).KeisenType.WriteXML(XML, e, "KeisenType")
        Next
    End Sub
End Class

''' <summary>添字を越えて読み書きすると要素を追加するリスト(XMLの読込用)</summary>
Public Class TsutiAutoList(Of T As New)
    Inherits List(Of T)
    Default Public Shadows Property Item(ByVal intIndex As Integer) As T
        Get
            While Count <= intIndex
                Add(New T)
            End While
            Return MyBase.Item(intIndex)
        End Get
        Set(value As T)
            While Count <= intIndex
                Add(New T)
            End While
            MyBase.Item(intIndex) = value
        End Set
    End Property
End Class
