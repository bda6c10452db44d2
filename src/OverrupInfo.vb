' Collects per-year findings about shapes (Entity) and turns each into a message line. A finding
' is either a single shape or a pair of overlapping shapes, with optional cell positions.
' OverrupList.Add merges a repeated finding by adding the term (Gaki) number to the entry already
' stored. SetSyoshikiMei should be called before a group of findings so that a header entry
' carrying only that name goes ahead of the group's first new entry.
Imports System.Collections.Generic
Public Class OverrupList
    Inherits List(Of OverrupInfo)

    ''' <summary>
    ''' Set by SetSyoshikiMei and cleared once the header is written, so each call adds at most one
    ''' header. If no new entry follows, no header is written, and a second call before any addition
    ''' only replaces _SyoshikiMei.
    ''' </summary>
    Private _FirstFlag As Boolean = False
    Private _SyoshikiMei As String = String.Empty
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub SetSyoshikiMei(strName As String)
        _FirstFlag = True
        _SyoshikiMei = strName
    End Sub

    ''' <summary>
    ''' Entities are matched by reference, and Nen takes no part in the match. Example: Add(1, x)
    ''' and then Add(2, y), where x and y hold the same entities and cells, leave one entry whose
    ''' Gaki is {1, 2}.
    ''' </summary>
    Public Overloads Sub Add(intGaki As Integer, prmInfo As OverrupInfo)      '学期情報付き重なり情報追加
        Dim blnFind As Boolean = False
        If prmInfo.Entity2 IsNot Nothing Then
            For Each Ovpd In Me
                ' Overlaps match on entity identity and both cell positions. Single items match on
                ' Entity1, against stored single items only.
                If (Ovpd.Entity1 Is prmInfo.Entity1 AndAlso Ovpd.Entity2 Is prmInfo.Entity2) Then
                    If Ovpd.Row1 = prmInfo.Row1 AndAlso Ovpd.Col1 = prmInfo.Col1 AndAlso Ovpd.Row2 = prmInfo.Row2 AndAlso Ovpd.Col2 = prmInfo.Col2 Then
                        ' Gaki stays free of duplicates, which keeps the count comparison in
                        ' ToString meaningful.
                        If Ovpd.Gaki.Contains(intGaki) = False Then Ovpd.Gaki.Add(intGaki)
                        blnFind = True
                        Exit For
                    End If
                End If
            Next
        Else
            For Each Info In Me
                If Info.Entity1 Is prmInfo.Entity1 AndAlso Info.Entity2 Is Nothing Then
                    If Info.Gaki.Contains(intGaki) = False Then Info.Gaki.Add(intGaki)
                    blnFind = True
                    Exit For
                End If
            Next
        End If
        If blnFind = False Then
            '初めて検出されたエンティティーの場合
            If _FirstFlag Then
                ' The header is a bare OverrupInfo with both entities Nothing, placed directly
                ' before the entry being added.
                MyBase.Add(New OverrupInfo(_SyoshikiMei))
                _FirstFlag = False
            End If
            ' The caller's object itself is stored, with this term appended to its own Gaki list.
            prmInfo.Gaki.Add(intGaki)
            MyBase.Add(prmInfo)
        End If
    End Sub

End Class
    Public Class OverrupInfo
        Public Property Nen As Integer = -1
        Public Property Gaki As New List(Of Integer)
        Public Property Entity1 As Entity = Nothing
        ''' <summary>
        ''' A row of -1 means there is no cell position, and ToString then prints the entity name
        ''' alone.
        ''' </summary>
        Public Property Row1 As Integer = -1
        Public Property Col1 As Integer = -1
        Public Property Entity2 As Entity = Nothing
        Public Property Row2 As Integer = -1
        Public Property Col2 As Integer = -1
        Public Property SyoshikiMei As String = String.Empty
        Public Sub New(strName As String)
            SyoshikiMei = strName
        End Sub
        Public Sub New(intNen As Integer, ENT As Entity)
            Nen = intNen
            Entity1 = ENT
        End Sub
        Public Sub New(intNen As Integer, ENT1 As Entity, ENT2 As Entity)
            Nen = intNen
            Entity1 = ENT1
            Entity2 = ENT2
        End Sub
        ''' <summary>
        ''' Each positional constructor sets only the row and column that follow its entity
        ''' argument, leaving the other pair at -1.
        ''' </summary>
        Public Sub New(intNen As Integer, ENT1 As Entity, intRow As Integer, intCol As Integer, ENT2 As Entity)
            Nen = intNen
            Entity1 = ENT1
            Row1 = intRow
            Col1 = intCol
            Entity2 = ENT2
        End Sub
        Public Sub New(intNen As Integer, ENT1 As Entity, ENT2 As Entity, intRow As Integer, intCol As Integer)
            Nen = intNen
            Entity1 = ENT1
            Entity2 = ENT2
            Row2 = intRow
            Col2 = intCol
        End Sub
        Public Sub New(intNen As Integer, ENT1 As Entity, intRow1 As Integer, intCol1 As Integer, ENT2 As Entity, intRow2 As Integer, intCol2 As Integer)
            Nen = intNen
            Entity1 = ENT1
            Row1 = intRow1
            Col1 = intCol1
            Entity2 = ENT2
            Row2 = intRow2
            Col2 = intCol2

        End Sub
        Public Overrides Function ToString() As String
            Dim RTN As String = String.Empty
            Dim intMax As Integer
            If Entity1 Is Nothing AndAlso Entity2 Is Nothing Then
                RTN = "書式名：" & SyoshikiMei
                Return RTN
            End If

            If Entity2 IsNot Nothing Then
                '重なり情報の場合
                Dim strName1 As String = String.Empty
                Dim strName2 As String = String.Empty
                If Row1 <> -1 Then strName1 = Entity1.Name & "(" & Row1.ToString & "," & Col1.ToString & ")" Else strName1 = Entity1.Name
                If Row2 <> -1 Then strName2 = Entity2.Name & "(" & Row2.ToString & "," & Col2.ToString & ")" Else strName2 = Entity2.Name

                ' A single line without term names is printed when Gaki holds as many terms as the
                ' system has: 3 under Gakki3, otherwise 2. Otherwise there is one line per term,
                ' joined by CRLF. Example: with three terms and Gaki {1, 3}, two lines are
                ' produced, each naming its term through GetGakiMei.
                intMax = 3
                If G_System.SYSTEM.Gakisei <> EnumGakisei.Gakki3 Then intMax = 2
                If Gaki.Count = intMax Then
                    RTN = Nen.ToString & "年: " & strName1 & " , " & strName2 & " 重なり"
                Else
                    For Each intGaki As Integer In Gaki
                        If String.IsNullOrEmpty(RTN) = False Then RTN &= vbCrLf
                        RTN &= Nen.ToString & "年(" & GetGakiMei(intGaki) & "): " & strName1 & " , " & strName2 & " 重なり"
                    Next
                End If
            Else
                '重なり情報でない場合
                Select Case Entity1.EntityType
                    ' A single shape is labelled by its type: rounded and circular shapes get
                    ' their own labels, and any other type gets the ruled-line text.
                    Case Entity.図形タイプ.角丸オブジェクト
                        RTN = Nen.ToString & "年: " & Entity1.Name & " 角丸オブジェクト"
                    Case Entity.図形タイプ.丸オブジェクト
                        RTN = Nen.ToString & "年: " & Entity1.Name & " 丸オブジェクト"
                    Case Else
                        RTN = Nen.ToString & "年: " & Entity1.Name & " 罫線EXCEL非対応"
                End Select
            End If
            Return RTN
        End Function
    End Class
