''' <summary>
''' 共通処理（図形の作成・更新、書式ファイル、学期、画像）
''' </summary>
Public Module mdlCommon

    Private Const C_BackupFolder As String = "通知表書式バックアップ"
    ' {P} に入るページ名（1:表紙 2:学習 3:生活 4:修了証）
    Private ReadOnly C_PageMei() As String = {"", "表紙", "学習", "生活", "修了証"}

#Region "図形"
    ''' <summary>
    ''' G_Rectangle の枠から図形を作成する。枠の名前の頁（G_Page）が自分の図形を組み立てる
    ''' </summary>
    Public Sub MakeupEntities(ByVal blnAllGakunen As Boolean, ByVal intGakunen As Integer, ByVal blnAllPage As Boolean, ByVal intPageNo As Integer, ByVal blnInitialize As Boolean)
        For Each nen As Integer In GakunenList(blnAllGakunen, intGakunen)
            For Each pno As Integer In PageList(blnAllPage, intPageNo)
                For Each rect As TsutiRectangle In G_Rectangle(nen, pno).CONTROL
                    If String.IsNullOrEmpty(rect.Name) Then Continue For '読込時の詰め物の枠
                    G_Page.Page(nen, rect.OriginalPageNo).MakeupEntities(rect, G_Entities(nen)(pno), blnInitialize)
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' 元ページが intPageNo の基本図形を G_Page の設定で作り直す。
    ''' 図形名はカンマ区切り、{P} はページ名、空か "*" は全図形
    ''' </summary>
    Public Sub UpdateEntity(ByVal blnAllGakunen As Boolean, ByVal intGakunen As Integer, ByVal blnAllPage As Boolean, ByVal intPageNo As Integer, Optional ByVal strEntityName As String = "", Optional ByVal blnRedraw As Boolean = False)
        Dim blnAll As Boolean = String.IsNullOrEmpty(strEntityName) OrElse strEntityName = "*"
        For Each nen As Integer In GakunenList(blnAllGakunen, intGakunen)
            For Each pno As Integer In PageList(blnAllPage, intPageNo)
                Dim names() As String = If(blnAll, Nothing, strEntityName.Replace("{P}", C_PageMei(pno)).Split(","c))
                Dim lst As New List(Of Entity)
                For Each EPG As EntityPage In G_Entities(nen)
                    If EPG.Buffer Is Nothing Then Continue For ' no layout open yet (the wizard's dialogs)
                    For Each ENT As Entity In EPG.Buffer
                        If ENT.EntityPage Is EPG AndAlso ENT.BasicEntity AndAlso ENT.OriginalPage = pno AndAlso
                           (blnAll OrElse Array.IndexOf(names, ENT.Name) >= 0) Then lst.Add(ENT)
                    Next
                Next
                For Each ENT As Entity In lst
                    UpdateEntity(ENT, False)
                Next
            Next
        Next
        If blnRedraw Then Redraw()
    End Sub

    ''' <summary>
    ''' 1図形を元ページの G_Page の設定で作り直す
    ''' </summary>
    Public Sub UpdateEntity(ByVal ENT As Entity, ByVal blnRedraw As Boolean)
        G_Page.Page(ENT.EntityPage.Nen, ENT.OriginalPage).UpdateEntity(ENT)
        If blnRedraw Then Redraw()
    End Sub

    ''' <summary>
    ''' 書式のプロパティ（G_Page）を設定して図形を更新する。全ページ指定時はプロパティのある頁だけ
    ''' </summary>
    Public Sub SetSyosikiProperty(ByVal blnAllGakunen As Boolean, ByVal intGakunen As Integer, ByVal blnAllPage As Boolean, ByVal intPageNo As Integer,
                                  ByVal strProperty As String, ByVal objValue As Object, ByVal strEntityName As String, ByVal blnRedraw As Boolean)
        For Each nen As Integer In GakunenList(blnAllGakunen, intGakunen)
            For Each pno As Integer In PageList(blnAllPage, intPageNo)
                ' A page without the property is left as it is.
                Try
                    SetProperty(G_Page.Page(nen, pno), strProperty, objValue)
                Catch ex As MissingMemberException
                End Try
            Next
        Next
        UpdateEntity(blnAllGakunen, intGakunen, blnAllPage, intPageNo, strEntityName, blnRedraw)
    End Sub

    ''' <summary>
    ''' "A.B.C" の形のプロパティパスで値を取得する
    ''' </summary>
    Public Function GetProperty(ByVal obj As Object, ByVal strProperty As String) As Object
        For Each s As String In strProperty.Split("."c)
            obj = CallByName(obj, s, CallType.Get)
        Next
        Return obj
    End Function

    ''' <summary>
    ''' "A.B.C" の形のプロパティパスに値を設定する（型は遅延バインディングで変換）
    ''' </summary>
    Public Sub SetProperty(ByVal obj As Object, ByVal strProperty As String, ByVal objValue As Object)
        Dim i As Integer = strProperty.LastIndexOf("."c)
        If i >= 0 Then obj = GetProperty(obj, strProperty.Substring(0, i))
        CallByName(obj, strProperty.Substring(i + 1), CallType.Let, objValue)
    End Sub

    ''' <summary>
    ''' 身体測定の記録で値を揃える幅の文字列。数値以外は枠いっぱい
    ''' </summary>
    Public Function GetShintaiSokuteiString(ByVal strField As String) As String
        Select Case strField
            Case "身長", "体重", "座高" : Return "000.0"
            Case "身長(cm)", "座高(cm)" : Return "000.0 ㎝"
            Case "体重(kg)" : Return "000.0 ㎏"
            Case Else : Return New String("0"c, 40)
        End Select
    End Function

    ''' <summary>
    ''' 縦書き用に1文字ずつ改行する
    ''' </summary>
    Public Function GetTateString(ByVal strText As String) As String
        If String.IsNullOrEmpty(strText) Then Return String.Empty
        Return String.Join(vbCrLf, strText.Select(Function(c) c.ToString).ToArray)
    End Function

    Private Function GakunenList(ByVal blnAll As Boolean, ByVal intGakunen As Integer) As Integer()
        If blnAll Then Return {1, 2, 3, 4, 5, 6}
        Return {If(intGakunen = -1, G_Gakunen, intGakunen)}
    End Function

    Private Function PageList(ByVal blnAll As Boolean, ByVal intPageNo As Integer) As Integer()
        If blnAll Then Return {1, 2, 3, 4}
        Return {intPageNo}
    End Function

    Private Sub Redraw()
        If G_Panel IsNot Nothing Then G_Panel.DrawEntity(New Point(0, 0))
    End Sub
#End Region

#Region "学期"
    ''' <summary>
    ''' 学期名（前後期制は前期・後期、9 など学期以外は年間）
    ''' </summary>
    Public Function GetGakiMei(ByVal intGaki As Integer) As String
        Dim blnFS As Boolean = G_System IsNot Nothing AndAlso G_System.SYSTEM.Gakisei = EnumGakisei.Gakki2_FS
        Select Case intGaki
            Case 1 : Return If(blnFS, G_GakkiMeiF, G_GakkiMei1)
            Case 2 : Return If(blnFS, G_GakkiMeiS, G_GakkiMei2)
            Case 3 : Return G_GakkiMei3
            Case Else : Return G_GakkiMeiN
        End Select
    End Function

    ''' <summary>
    ''' 学期のコンボボックス（先頭に空白、末尾に年間を付けられる）
    ''' </summary>
    Public Sub SetGakiComboBox(ByVal cmb As ComboBox, ByVal blnNenkan As Boolean, ByVal blnBlank As Boolean)
        cmb.Items.Clear()
        If blnBlank Then cmb.Items.Add(String.Empty)
        For i As Integer = 1 To If(G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3, 3, 2)
            cmb.Items.Add(GetGakiMei(i))
        Next
        If blnNenkan Then cmb.Items.Add(GetGakiMei(9))
    End Sub

    ''' <summary>
    ''' ３学期制の学期の描写方法（全学期／当該学期まで／１と２３に分ける）の説明
    ''' </summary>
    Public Sub SetGakiDrawText(ByVal lbl As Label, ByVal blnZenGaki As Boolean, ByVal blnNow As Boolean, ByVal blnWakeru As Boolean)
        If blnZenGaki Then
            lbl.Text = "※全学期表示されます。"
        ElseIf blnNow Then
            lbl.Text = "※１学期時は１学期のみ、" & vbCrLf & "　２学期時は１・２学期、" & vbCrLf & "　３学期には全学期表示されます。"
        ElseIf blnWakeru Then
            lbl.Text = "※１学期と２・３学期に分けて表示されます。"
        End If
    End Sub

    ''' <summary>
    ''' ２学期制の「該当学期まで表示」の説明
    ''' </summary>
    Public Sub SetGakiNowText(ByVal lbl As Label)
        Dim m1 As String = GetGakiMei(1).Replace("　", "")
        lbl.Text = "※" & m1 & "時は" & m1 & "のみ、" & GetGakiMei(2).Replace("　", "") & "には全学期表示されます。"
    End Sub

    Public Function GetDefaultStartMonth(ByVal intGaki As Integer) As Integer
        Return GetDefaultMonth(intGaki, False)
    End Function

    Public Function GetDefaultEndMonth(ByVal intGaki As Integer) As Integer
        Return GetDefaultMonth(intGaki, True)
    End Function

    ' 学期の既定の月範囲（月は4月を1とする。３学期制 1-4,5-9,10-12、２学期制 1-6,7-12、学期以外は年間）
    Private Function GetDefaultMonth(ByVal intGaki As Integer, ByVal blnEnd As Boolean) As Integer
        Dim tuki() As Integer = If(G_System.SYSTEM.Gakisei = EnumGakisei.Gakki3, {0, 4, 9, 12}, {0, 6, 12})
        If intGaki < 1 OrElse intGaki >= tuki.Length Then Return If(blnEnd, 12, 1)
        Return If(blnEnd, tuki(intGaki), tuki(intGaki - 1) + 1)
    End Function
#End Region

#Region "書式ファイル"
    ''' <summary>
    ''' 書式を P_XmlPass\書式名.xml に保存する（blnOverWrite: 同じ書式への上書き）
    ''' </summary>
    Public Sub SaveSyoshiki(ByVal strName As String, ByVal blnOverWrite As Boolean)
        G_System.SYSTEM.TsutiName = strName
        Dim xml As New TsutiXml()
        G_System.WriteXML(xml)
        G_Page.WriteXML(xml, blnOverWrite)
        G_Tsuika.WriteXML(xml, blnOverWrite)
        G_Yobi.WriteXML(xml)
        G_Entities.WriteXML(xml)
        xml.SaveXML(TsutiXml.GetXmlFileName(False, strName))
    End Sub

    ''' <summary>
    ''' 書式を削除する。画像は他の書式（DEF含む）が使っていないものだけ削除する
    ''' </summary>
    Public Sub DeleteSyoshiki(ByVal strName As String)
        Dim strFile As String = TsutiXml.GetXmlFileName(False, strName)
        If Not IO.File.Exists(strFile) Then Exit Sub
        Dim lstUsed As New List(Of String)
        For Each f As String In IO.Directory.GetFiles(ComShare.GL.Path.P_XmlPass, "*.xml", IO.SearchOption.AllDirectories)
            If String.Compare(f, strFile, True) <> 0 Then lstUsed.AddRange(GetImageNames(f))
        Next
        For Each s As String In GetImageNames(strFile)
            If Not lstUsed.Contains(s) Then DeleteImage(s)
        Next
        IO.File.Delete(strFile)
    End Sub

    ''' <summary>
    ''' 書式と画像を P_BackupPass\通知表書式バックアップ\書式名+年月日時分秒 に複写する
    ''' </summary>
    Public Sub BackupSyoshiki(ByVal strName As String)
        Dim strFile As String = TsutiXml.GetXmlFileName(False, strName)
        If Not IO.File.Exists(strFile) Then Exit Sub
        Dim strDir As String = IO.Path.Combine(ComShare.GL.Path.P_BackupPass, C_BackupFolder, strName & Now.ToString("yyyyMMddHHmmss"))
        IO.Directory.CreateDirectory(strDir)
        IO.File.Copy(strFile, IO.Path.Combine(strDir, IO.Path.GetFileName(strFile)), True)
        For Each s As String In GetImageNames(strFile)
            If IO.File.Exists(GetImageFileName(s)) Then IO.File.Copy(GetImageFileName(s), IO.Path.Combine(strDir, s), True)
        Next
    End Sub

    ''' <summary>
    ''' バックアップを取った保存済みの書式情報を消す（この後 SaveSyoshiki で書き直す）
    ''' </summary>
    Public Sub DeleteBackupData(ByVal strName As String)
        Dim strFile As String = TsutiXml.GetXmlFileName(False, strName)
        If IO.File.Exists(strFile) Then IO.File.Delete(strFile)
    End Sub

    ''' <summary>
    ''' 書式の取り込み。バックアップフォルダ（前年バージョンは書式ファイル）を選び、
    ''' 書式を P_XmlPass に、横にある画像を P_ImagePass\gako に複写する。戻り値は書式名、取消は ""
    ''' </summary>
    Public Function SyoshikiTorikomi(ByVal frm As Form, ByVal blnZenk As Boolean) As String
        Dim strFile As String
        If blnZenk Then
            Using dlg As New OpenFileDialog
                dlg.Title = "前年バージョンの書式ファイルを選択してください。"
                dlg.Filter = "書式ファイル(*.xml)|*.xml"
                If dlg.ShowDialog(frm) <> DialogResult.OK Then Return String.Empty
                strFile = dlg.FileName
            End Using
        Else
            Using dlg As New FolderBrowserDialog
                dlg.Description = "取り込む書式のバックアップフォルダを選択してください。"
                dlg.SelectedPath = IO.Path.Combine(ComShare.GL.Path.P_BackupPass, C_BackupFolder)
                If dlg.ShowDialog(frm) <> DialogResult.OK Then Return String.Empty
                Dim files() As String = IO.Directory.GetFiles(dlg.SelectedPath, "*.xml")
                If files.Length = 0 Then Return String.Empty
                strFile = files(0)
            End Using
        End If
        Return TorikomiFile(frm, strFile)
    End Function

    Private Function TorikomiFile(ByVal frm As Form, ByVal strFile As String) As String
        Dim sys As New TsutiSystemMain
        TsutiXml.LoadXML(strFile, Nothing, Nothing, Nothing, Nothing, sys, {"SYSTEM"}, Nothing, -1)
        Dim strName As String = sys.SYSTEM.TsutiName
        If String.IsNullOrEmpty(strName) Then strName = IO.Path.GetFileNameWithoutExtension(strFile)
        Dim strDst As String = TsutiXml.GetXmlFileName(False, strName)
        If String.Compare(IO.Path.GetFullPath(strFile), IO.Path.GetFullPath(strDst), True) <> 0 Then
            If IO.File.Exists(strDst) Then
                If ComShare.MS.clsMsg.ShowMessage(frm, ComShare.MS.clsMsg.メッセージID._選択した書式を上書きしますがよろしいですか_) = DialogResult.No Then Return String.Empty
                BackupSyoshiki(strName)
            End If
            IO.File.Copy(strFile, strDst, True)
        End If
        Dim strDir As String = IO.Path.Combine(ComShare.GL.Path.P_ImagePass, "gako")
        IO.Directory.CreateDirectory(strDir)
        For Each s As String In GetImageNames(strDst)
            Dim strSrc As String = IO.Path.Combine(IO.Path.GetDirectoryName(strFile), s)
            If IO.File.Exists(strSrc) Then IO.File.Copy(strSrc, IO.Path.Combine(strDir, s), True)
        Next
        Return strName
    End Function

    ' 書式ファイルが参照する画像のファイル名（…FileName タグ）
    Private Function GetImageNames(ByVal strFile As String) As List(Of String)
        Dim doc As New Xml.XmlDocument
        doc.Load(strFile)
        Dim lst As New List(Of String)
        For Each el As Xml.XmlElement In doc.GetElementsByTagName("*")
            If el.Name.EndsWith("FileName") AndAlso Not String.IsNullOrEmpty(el.InnerText) Then lst.Add(IO.Path.GetFileName(el.InnerText))
        Next
        Return lst
    End Function

    ''' <summary>
    ''' 入力文字のチェック（Shift_JIS にない文字、バイト数の超過）
    ''' </summary>
    Public Function CheckString(ByVal frm As Form, ByVal strText As String, ByVal intMaxLength As Integer, ByVal strCaption As String) As Boolean
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("shift_jis")
        Dim ite As Globalization.TextElementEnumerator = Globalization.StringInfo.GetTextElementEnumerator(strText)
        While ite.MoveNext
            Dim c As String = ite.GetTextElement
            If c.Any(Function(ch) enc.GetString(enc.GetBytes(ch.ToString)) <> ch.ToString) Then
                ComShare.MS.clsMsg.ShowMessage(frm, ComShare.MS.clsMsg.メッセージID._は使用できません_, c & "の" & strCaption)
                Return False
            End If
        End While
        If intMaxLength > 0 AndAlso enc.GetByteCount(strText) > intMaxLength Then
            ComShare.MS.clsMsg.ShowMessage(frm, ComShare.MS.clsMsg.メッセージID._は使用できません_, intMaxLength & "バイトを超える" & strCaption)
            Return False
        End If
        Return True
    End Function
#End Region

#Region "画像"
    ''' <summary>
    ''' 画像を P_ImagePass\gako に新しい名前（種類_学年_日時_番号）で複写し、その名前を返す
    ''' </summary>
    Public Function SaveImage(ByVal strSrcFile As String, ByVal intNen As Integer, ByVal strKind As String) As String
        If String.IsNullOrEmpty(strSrcFile) OrElse Not IO.File.Exists(strSrcFile) Then Return String.Empty
        Dim strDir As String = IO.Path.Combine(ComShare.GL.Path.P_ImagePass, "gako")
        IO.Directory.CreateDirectory(strDir)
        Dim strName As String
        Dim i As Integer = 0
        Do
            strName = strKind & "_" & intNen & "_" & Now.ToString("yyyyMMddHHmmss") & "_" & i & IO.Path.GetExtension(strSrcFile)
            i += 1
        Loop While IO.File.Exists(IO.Path.Combine(strDir, strName))
        IO.File.Copy(strSrcFile, IO.Path.Combine(strDir, strName))
        Return strName
    End Function

    Public Sub DeleteImage(ByVal strFileName As String)
        If String.IsNullOrEmpty(strFileName) Then Exit Sub
        If IO.File.Exists(GetImageFileName(strFileName)) Then IO.File.Delete(GetImageFileName(strFileName))
    End Sub

    ''' <summary>
    ''' 保存した画像のパス（P_ImagePass\gako\ファイル名）
    ''' </summary>
    Public Function GetImageFileName(ByVal strFileName As String) As String
        Return IO.Path.Combine(ComShare.GL.Path.P_ImagePass, "gako", IO.Path.GetFileName(strFileName))
    End Function
#End Region

End Module
