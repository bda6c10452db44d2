' Manages the added document items (text, images and cell grids) that belong to one year value: it
' creates them blank or as copies, links them to page entities, and writes them out to XML. AddNew
' builds each item with the owner's Nen and appends it to TsuikaDetail. MakeEntity later attaches
' an entity from an EntityPage to the first shown item whose name matches. The entity's Visible
' flag is the shared state: DeleteAll only hides entities, and WriteXML writes only the visible
' ones, deletes image files for the rest, and then drops every item without a visible entity.
Imports ComShare

''************************************************************************************************
'''　クラス名　　：　TsutiTsuika
'''　クラス概要　：　文書作成　追加管理
''************************************************************************************************
Public Class TsutiTsuika

#Region "プロパティー"
    ''---------------------------------------------------------------------------------------------
    '''　プロパティー名　：　TsuikaDetail
    '''　【機能】　：　1.管理クラスを定義する
    '''　【備考】　：  
    ''---------------------------------------------------------------------------------------------
    Public Property TsuikaDetail As TsutiTsuikaList = New TsutiTsuikaList()

    ''---------------------------------------------------------------------------------------------
    '''　プロパティー名　：　Nen
    '''　【機能】　：　1.年度を設定する
    '''　【備考】　：  
    ''---------------------------------------------------------------------------------------------
    Public Property Nen As Integer

#End Region

#Region "クラス定数宣言"
#End Region

#Region "クラス変数宣言"
#End Region

#Region "コンストラクタ"
    ''---------------------------------------------------------------------------------------------
    '''　【機能】　：　1.クラスの初期化を行う、年度を設定する
    '''　【引数】　：　intNen　…　年度
    '''　【戻値】　：　無し
    '''　【備考】　：  
    ''---------------------------------------------------------------------------------------------
    Public Sub New(intNen As Integer)
        ' The year is stored here and on the list, and every item that AddNew creates later takes
        ' Me.Nen.
        Me.Nen = intNen
        Me.TsuikaDetail.Nen = intNen
    End Sub

#End Region

#Region "メソッド"
    ''---------------------------------------------------------------------------------------------
    '''　メソッド名　：　AddNew
    '''　【機能】　：　1.文書追加明細の初期化を行う、設定する
    '''　【引数】　：　prmType　…　追加種類
    '''　【戻値】　：　追加した明細
    '''　【備考】　：　  
    ''---------------------------------------------------------------------------------------------
    Public Function AddNew(prmType As EnumTsuikaType) As TsutiTsuikaDetail
        Dim myObject As TsutiTsuikaDetail

        ' The item is appended before it is returned, so the caller configures the same instance
        ' that the list holds.
        myObject = New TsutiTsuikaDetail(Me.Nen)
        myObject.Type = prmType

        Me.TsuikaDetail.Add(myObject)

        Return myObject
    End Function

    ''---------------------------------------------------------------------------------------------
    '''　メソッド名　：　AddNew
    '''　【機能】　：　1.文書追加明細の初期化を行う、設定する
    '''　【引数】　：　prmDetail　…　複写元の明細
    '''　【戻値】　：　追加した明細
    '''　【備考】　：　  
    ''---------------------------------------------------------------------------------------------
    Public Function AddNew(prmDetail As TsutiTsuikaDetail) As TsutiTsuikaDetail
        Dim myObject As TsutiTsuikaDetail

        ' The copy gets this object's year, not the source item's year.
        myObject = New TsutiTsuikaDetail(Me.Nen)

        Me.TsuikaDetail.Add(myObject)

        With myObject
            .Type = prmDetail.Type
            ' Page comes from the global G_PageNo rather than from the source, so the copy is
            ' placed on the current page.
            .Page = G_PageNo
            .FontName = prmDetail.FontName
            .FontSize = prmDetail.FontSize
            .Bold = prmDetail.Bold
            .Italic = prmDetail.Italic
            .UnderLine = prmDetail.UnderLine
            .Text = prmDetail.Text
            .TextAlign = prmDetail.TextAlign
            .Vertical = prmDetail.Vertical
            .KeisenUmu = prmDetail.KeisenUmu
            ' KeisenType is constructed anew from the source's value, while Cells and Texts below
            ' are assigned as they are.
            .KeisenType = New TsutiKeisenType(prmDetail.KeisenType)
            .HoseiW = prmDetail.HoseiW
            .HoseiH = prmDetail.HoseiH
            .HKintoWarituke = prmDetail.HKintoWarituke
            .VKintoWarituke = prmDetail.VKintoWarituke

            Select Case .Type
                Case EnumTsuikaType.Image
                    ' A source whose Text is "リンク画像" gets Setting 2 and no AddFileName. A source
                    ' with Setting 0 gets a path under P_ImagePass\gako, so FileName a.png becomes
                    ' P_ImagePass\gako\a.png. Any other source passes its AddFileName on, and both
                    ' of those cases end with Setting 1.
                    If prmDetail.Text = "リンク画像" Then
                        .Setting = 2

                    ElseIf prmDetail.Setting = 0 Then
                        .AddFileName = System.IO.Path.Combine(GL.Path.P_ImagePass, "gako", prmDetail.FileName)
                        .Setting = 1

                    Else
                        .AddFileName = prmDetail.AddFileName
                        .Setting = 1

                    End If

                Case EnumTsuikaType.Cells
                    ' This case reads prmDetail.ENT.Cells, so the source must already have an
                    ' entity.
                    .RowCount = prmDetail.ENT.Cells.Rows
                    .ColumnCount = prmDetail.ENT.Cells.Cols
                    For intRowCTL As Integer = 0 To prmDetail.ENT.Cells.Rows - 1
                        .Row(intRowCTL).SizeType = SizeType.Absolute
                        ' Row heights are set absolute at half the drawn height, so a drawn height
                        ' of 40 becomes 20. Column widths below are halved the same way.
                        .Row(intRowCTL).Height = CSng(prmDetail.ENT.Cells.DrawHeight(intRowCTL) / 2)
                    Next
                    For intColCTL As Integer = 0 To prmDetail.ENT.Cells.Cols - 1
                        .Column(intColCTL).SizeType = SizeType.Absolute
                        .Column(intColCTL).Width = CSng(prmDetail.ENT.Cells.DrawWidth(intColCTL) / 2)
                    Next

                    .Cells = prmDetail.Cells
                    .Texts = prmDetail.Texts

            End Select

        End With

        Return myObject

    End Function

    ''---------------------------------------------------------------------------------------------
    '''　メソッド名　：　VisibleCount
    '''　【機能】　：　1.見える明細数を返す。
    '''　【引数】　：　無し
    '''　【戻値】　：　見える明細数
    '''　【備考】　：　  
    ''--------------------------------------------------------------------------------------------
    Public Function VisibleCount() As Integer
        Dim intCount As Integer = 0
        For Each myDetail As TsutiTsuikaDetail In Me.TsuikaDetail
            ' An item without an entity is counted as not visible.
            If Not myDetail.ENT Is Nothing AndAlso myDetail.ENT.Visible = True Then intCount = intCount + 1
        Next

        Return intCount
    End Function

    ''' <summary>
    ''' 再設定XMLファイル文書追加(TsuikaDetailタグ)
    ''' </summary>
    ''' <param name="XML">XMLオブジェクト</param>
    ''' <param name="prmParent">対象親エレメント</param>
    ''' <remarks></remarks>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, blnOverWrite As Boolean)
        ' The counter moves only when a tag is written, so tag numbers stay consecutive. For
        ' example, if items 0 and 2 are visible and item 1 is hidden, items 0 and 2 are written as
        ' tags 0 and 1.
        Dim intTagNum As Integer = 0

        For intctl As Integer = 0 To Me.TsuikaDetail.Count - 1
            If Me.TsuikaDetail(intctl).ENT Is Nothing Then
                '追加されてあったはずのエンティティが消された場合、(画像の場合)追加で追加した画像を削除する
                If Me.TsuikaDetail(intctl).Type = EnumTsuikaType.Image Then
                    ' Only FileName is deleted, and only when it is non-empty and Setting is not
                    ' 1. Setting 1 images that were copied through AddFileName keep their files.
                    If Me.TsuikaDetail(intctl).Setting <> 1 AndAlso
                       Not String.IsNullOrEmpty(Me.TsuikaDetail(intctl).FileName) Then
                        Call DeleteImage(Me.TsuikaDetail(intctl).FileName)
                    End If
                End If

            ElseIf Not Me.TsuikaDetail(intctl).ENT.Visible Then
                If Me.TsuikaDetail(intctl).Type = EnumTsuikaType.Image Then
                    If Me.TsuikaDetail(intctl).Setting <> 1 AndAlso
                       Not String.IsNullOrEmpty(Me.TsuikaDetail(intctl).FileName) Then
                        Call DeleteImage(Me.TsuikaDetail(intctl).FileName)
                    End If
                    ' A hidden image also has its entity's ImageFile cleared, even when no file
                    ' was deleted.
                    Me.TsuikaDetail(intctl).ENT.ImageFile = String.Empty
                End If

                ' 見えてない文章追加も削除する

            Else
                ' Each visible item writes itself under its own numbered TsuikaDetail tag, and the
                ' blnOverWrite value is passed on unchanged.
                Dim objTsuikaDetail As System.Xml.XmlElement = XML.WriteTag(prmParent, "TsuikaDetail", intTagNum)
                Me.TsuikaDetail(intctl).WriteXML(XML, objTsuikaDetail, blnOverWrite)
                intTagNum += 1
            End If
        Next

        'エンティティがないには追加が削除されているので削除する
        For intctl As Integer = Me.TsuikaDetail.Count - 1 To 0 Step -1
            ' The loop runs backwards so that RemoveAt does not shift the indexes still to be
            ' visited. Every item without a visible entity is removed, so the list holds only the
            ' items that were just written.
            If Not Me.TsuikaDetail(intctl).ENT Is Nothing AndAlso Me.TsuikaDetail(intctl).ENT.Visible Then Continue For
            Me.TsuikaDetail.RemoveAt(intctl)
        Next

    End Sub

    ''---------------------------------------------------------------------------------------------
    '''　メソッド名　：　DeleteAll
    '''　【機能】　：　1.全て削除するためｴﾝﾃｨﾃｨを見えないっていく
    '''　【引数】　：　intPageNo　…　ページ番号
    '''　【戻値】　：　なし
    ''---------------------------------------------------------------------------------------------
    Public Sub DeleteAll(intPageNo As Integer)
        ' Items are only hidden here. They are removed from the list on the next WriteXML. Items
        ' on the page without an entity are skipped.
        For intCTL As Integer = Me.TsuikaDetail.Count - 1 To 0 Step -1
            ' The loop goes backwards, but nothing is removed here, so the order does not change
            ' the result.
            If Not Me.TsuikaDetail(intCTL).Page = intPageNo OrElse Me.TsuikaDetail(intCTL).ENT Is Nothing Then Continue For
            Me.TsuikaDetail(intCTL).ENT.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' エンティティ作成
    ''' </summary>
    ''' <param name="DAT">基のデータ</param>
    ''' <remarks></remarks>
    Public Sub MakeEntity(ByVal DAT As TsutiRectangle, ByVal prmEntityPage As EntityPage)
        For intctl As Integer = 0 To Me.TsuikaDetail.Count - 1                                      ' 追加文書
            ' Hidden matches are passed over and the search continues, so a later item with the
            ' same name can receive the entity. Exit For stops at the first shown match.
            If Me.TsuikaDetail(intctl).Name = DAT.Name Then                                         ' 一致する追加文書
                If Not Me.TsuikaDetail(intctl).Hyoji Then Continue For                              ' 非表示なら飛ばし
                ' ConvertType runs before the entity is created, and UpdateEntity runs last, after
                ' transparency and corrections have been set.
                Me.TsuikaDetail(intctl).ConvertType()
                Me.TsuikaDetail(intctl).ENT = prmEntityPage.AddNew(DAT.Name, DAT.Location, DAT.Size, DAT.OrderNo)
                Me.TsuikaDetail(intctl).ENT.Transparent = DAT.Transparent
                ' When Nendo is 2016 or earlier, the item's HoseiW and HoseiH are overwritten with
                ' the source rectangle's values. In later years the item keeps its own values.
                If G_System.SYSTEM.Nendo <= 2016 Then
                    Me.TsuikaDetail(intctl).HoseiW = DAT.HoseiW
                    Me.TsuikaDetail(intctl).HoseiH = DAT.HoseiH
                End If
                Me.TsuikaDetail(intctl).UpdateEntity()
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "メソッド(デバッグ用)"
#End Region

End Class
