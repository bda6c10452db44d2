' Holds one EntityNen for each index 0 to 6 and passes page reset, sorting, print clearing and XML
' output on to indexes 1 to 6 only, so the loops never visit the entry at index 0. SetOrderNo and
' CopyLocationAndSize use the index they are given directly. CopyLocationAndSize copies the layout
' of the basic entities on one page from one entry to another and moves the matching target
' entities onto that page. In move-only mode it also copies page-object properties through
' reflection. DrawA3Line is a shared helper that draws fixed tick marks and does not use the list
' contents.
Option Strict On

Public Class EntityList
    Inherits List(Of EntityNen)

    ''' <summary>
    ''' Creates seven entries so the list can be indexed directly by 0 to 6; every loop below
    ''' depends on indexes 1 to 6 existing.
    ''' </summary>
    Public Sub New()
        Dim intCnt As Integer
        For intCnt = 0 To 6
            Add(New EntityNen(intCnt))
        Next intCnt
    End Sub

    ''' <summary>
    ''' 初期位置，Page再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdatePage()
        Dim intCnt As Integer

        For intCnt = 1 To 6
            Me.Item(intCnt).UpdatePage()
        Next intCnt
    End Sub

    Public Sub SortByOrderNo()
        Dim intCnt As Integer

        For intCnt = 1 To 6
            Me.Item(intCnt).SortByOrderNo()
        Next intCnt
    End Sub

    Public Sub SortZennendo()
        Dim intCnt As Integer

        For intCnt = 1 To 6
            Me.Item(intCnt).SortZennendo()
        Next intCnt
    End Sub

    ''' <summary>
    ''' 印刷ボタン押下時，印刷する図形だけを残しその他をクリアする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ClearEntity()
        Dim intCnt As Integer

        For intCnt = 1 To 6
            Me.Item(intCnt).ClearEntity()
        Next intCnt
    End Sub

    Public Sub WriteXML(XML As TsutiXml)
        Dim intCnt As Integer
        Dim nodEntity As System.Xml.XmlElement
        For intCnt = 1 To 6
            ' Each index gets its own RECTANGLE element carrying that index, and the element is
            ' handed to the entry so it writes its entities beneath it.
            nodEntity = XML.WriteTag(Nothing, "RECTANGLE", intCnt)
            Me.Item(intCnt).WriteXML(XML, nodEntity)
        Next
    End Sub

    ''' <summary>
    ''' Draws two pairs of 10-unit vertical ticks, at the top and at the bottom, at one third and
    ''' two thirds of a doubled 824 width. With zero offset, 824/3 = 274.67, doubled 549.33, minus
    ''' 38 gives x = 511.33; the second line is at 1098.67 - 38 = 1060.67. Top ticks run from y 8 to
    ''' 18, bottom ticks from (584-45)*2 = 1078 to (584-40)*2 = 1088.
    ''' </summary>
    Public Shared Sub DrawA3Line(g As System.Drawing.Graphics, prmOffset As Point)
        Const cWidth As Integer = 824
        Const cHeight As Integer = 584
        Dim p As Pen = New Pen(Color.Black, 1)
        Dim width As Single = CSng(cWidth / 3 * 1) * 2 - 38 + prmOffset.X
        Dim width2 As Single = CSng(cWidth / 3 * 2) * 2 - 38 + prmOffset.X
        g.DrawLine(p, width, 8 + prmOffset.Y, width, 18 + prmOffset.Y)
        g.DrawLine(p, width, (cHeight - 28 - 17) * 2 + prmOffset.Y, width, (cHeight - 23 - 17) * 2 + prmOffset.Y)
        g.DrawLine(p, width2, 8 + prmOffset.Y, width2, 18 + prmOffset.Y)
        g.DrawLine(p, width2, (cHeight - 28 - 17) * 2 + prmOffset.Y, width2, (cHeight - 23 - 17) * 2 + prmOffset.Y)
        p.Dispose()
    End Sub

    ''' <summary>
    ''' intNen is used directly as the list index, so valid values are 0 to 6.
    ''' </summary>
    Public Sub SetOrderNo(intNen As Integer)
        Dim nenObject As EntityNen = Item(intNen)
        nenObject.SetOrderNo()
    End Sub

    ''' <summary>
    ''' srcのleft,top,width,heightをdstにコピーする
    ''' </summary>
    ''' <param name="intSrcNen">移動元</param>
    ''' <param name="intDstNen">移動先</param>
    ''' <remarks></remarks>
    Public Sub CopyLocationAndSize(intSrcNen As Integer, intDstNen As Integer, intPageNo As Integer, blnMoveOnly As Boolean)
        Dim srcObject As EntityNen = Item(intSrcNen)
        Dim dstObject As EntityNen = Item(intDstNen)
        ' Only entities in the source buffer for intPageNo count, and of those only basic entities
        ' that are currently placed on that page.
        For Each entTmp As Entity In srcObject.Item(intPageNo).Buffer
            If entTmp.BasicEntity = False Then
                Continue For
            End If
            If entTmp.EntityPage.PageNo <> intPageNo Then
                Continue For
            End If

            ' The destination counterpart is matched by name, so both entries are expected to hold
            ' an entity with the same name.
            Dim entTmp2 As Entity = dstObject.Find(entTmp.Name)
            ' In move-only mode, entities still on their original page are skipped, so only those
            ' moved onto intPageNo from another page are copied.
            If blnMoveOnly = True Then
                If entTmp.OriginalPage = intPageNo Then
                    Continue For
                End If
            End If
            entTmp2.Location = entTmp.Location
            entTmp2.Size = entTmp.Size
            entTmp2.Transparent = entTmp.Transparent
            entTmp2.OrderNo = entTmp.OrderNo

            ' The destination entity is moved to intPageNo when the source entity came from
            ' another page, or when the source is on its home page but the destination's home page
            ' differs. ChangePage receives the destination's current page and the target page.
            If entTmp.OriginalPage <> intPageNo Then
                Me.Item(intDstNen).ChangePage(entTmp2, entTmp2.EntityPage.PageNo, intPageNo)
            Else
                If entTmp2.OriginalPage <> intPageNo Then
                    Me.Item(intDstNen).ChangePage(entTmp2, entTmp2.EntityPage.PageNo, intPageNo)
                End If
            End If

            ' In move-only mode, the values held by the source's original page object are copied
            ' by entity name into the destination's original page object through a late-bound
            ' CopyProperty call, and then the entity is refreshed.
            If blnMoveOnly = True Then
                Dim objTemp1 As Object = G_Page(intSrcNen, entTmp.OriginalPage)
                Dim objTemp2 As Object = G_Page(intDstNen, entTmp2.OriginalPage)
                objTemp2.GetType.InvokeMember("CopyProperty", Reflection.BindingFlags.InvokeMethod, Nothing, objTemp2, New Object() {objTemp1, entTmp2.Name})
                UpdateEntity(entTmp2, False) 'False ... ContentsWake時に復元する
            End If
        Next
    End Sub

End Class
