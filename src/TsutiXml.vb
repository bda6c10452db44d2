' Reads and writes the program's settings XML. Reading moves an XmlTextReader forward one time:
' the public LoadXML finds ROOT, the private overload sends each top-level element to its target
' object, LoadMainTag filters that element's children, and LoadTag maps each child name to a
' property by reflection, recursing into nested elements. SetProperty turns the element text into
' the property's type. LoadSkip uses up any element that is not wanted, so the reader stays on the
' right node. Writing uses an instance that builds one XmlDocument under ROOT, and GetXmlFileName
' gives the file path for a form name or a default layout.
Imports System.Xml

Public Class TsutiXml

    Public Const C_DefaultSyoshikiMei As String = "デフォルト"
    Public Const C_FnmXmlDefaultA_A4_4 As String = "デフォルトＡ.xml"
    Public Const C_FnmXmlDefaultB_A4_4 As String = "デフォルトＢ.xml"
    Public Const C_FnmXmlDefaultC_A4_4 As String = "デフォルトＣ.xml"
    Public Const C_FnmXmlDefaultA_A4_3 As String = "デフォルトＤ.xml"
    Public Const C_FnmXmlDefaultB_A4_3 As String = "デフォルトＥ.xml"
    Public Const C_FnmXmlDefaultC_A4_3 As String = "デフォルトＦ.xml"
    Public Const C_FnmXmlDefaultA_A3_1 As String = "デフォルトＧ.xml"
    Public Const C_FnmXmlDefaultB_A3_1 As String = "デフォルトＨ.xml"
    Public Const C_FnmXmlDefaultC_A3_1 As String = "デフォルトＩ.xml"

#Region "読込"

    ''' <summary>
    ''' Returns True when the reader reaches the end of the load without an exception, including a
    ''' file with no ROOT element at all. Any exception is swallowed and shown only as a False
    ''' result.
    ''' </summary>
    Public Shared Function LoadXML(ByVal strFileName As String, _
                                   ByVal objPages As TsutiPages, _
                                   ByVal objTsuika As TsutiTsuikaNen, _
                                   ByVal objRectangle As TsutiRectangles, _
                                   ByVal objYobi As TsutiYobis, _
                                   ByVal objSys As TsutiSystemMain, _
                                   Optional ByVal strTags() As String = Nothing, _
                                   Optional ByVal strPages() As String = Nothing, _
                                   Optional ByVal intNen As Integer = -1) As Boolean
        Dim blnRtn As Boolean = False

        Dim rd As New XmlTextReader(strFileName)
        rd.DtdProcessing = DtdProcessing.Ignore
        Try
            While rd.Read()
                ' Only the first ROOT element is processed, and reading stops after its closing
                ' tag.
                If rd.NodeType = XmlNodeType.Element AndAlso rd.Name = "ROOT" Then _
                    LoadXML(rd, objPages, objTsuika, objRectangle, objYobi, objSys, strTags, strPages, intNen) : Exit While

            End While

            blnRtn = True
        Catch ex As Exception
        Finally
            rd.Close()
        End Try

        Return blnRtn
    End Function

    ''' <summary>
    ''' Reads the top-level children of ROOT until &lt;/ROOT&gt;. strTags limits which element names
    ''' are read, and intNen limits PAGE, RECTANGLE, BETSU and WK to the one index equal to intNen.
    ''' YOBI, TSUIKA and SYSTEM are loaded whatever intNen is.
    ''' </summary>
    Private Shared Sub LoadXML(ByVal rd As XmlTextReader, _
                               ByVal objPages As TsutiPages, _
                               ByVal objTsuika As TsutiTsuikaNen, _
                               ByVal objRectangle As TsutiRectangles, _
                               ByVal objYobi As TsutiYobis, _
                               ByVal objSys As TsutiSystemMain, _
                               Optional ByVal strTags() As String = Nothing, _
                               Optional ByVal strPages() As String = Nothing, _
                               Optional ByVal intNen As Integer = -1)

        Dim blnTARGET As Boolean
        Dim strTAG As String
        Dim intNo As Integer, intVal As Integer
        Dim PAGE As Integer '頁
        Dim RECTANGLE As Integer ''四角数
        Dim YOBI As Integer         '予備
        Dim TSUIKA As Integer           '追加の年
        Dim BETSU As Integer
        Dim WK As Integer
        While rd.Read()
            '子要素
            If rd.NodeType = XmlNodeType.EndElement Then
                If rd.Name = "ROOT" Then Exit While
            End If

            If rd.NodeType <> XmlNodeType.Element Then
                'nop

            Else
                '目的のタグだけを読み込む。
                blnTARGET = False
                If Not strTags Is Nothing Then
                    For Each strTAG In strTags
                        If strTAG = rd.Name Then blnTARGET = True
                    Next
                Else
                    blnTARGET = True
                End If

                If blnTARGET Then

                    If rd.Name = "PAGE" Then
                        ' The index attribute picks the collection slot and is also compared with
                        ' intNen. For example, with intNen = 2, only <PAGE index="2"> loads into
                        ' objPages(2), and every other PAGE is skipped.
                        PAGE = rd.GetAttribute("index")
                        If (intNen = -1 OrElse intNen = PAGE) Then
                            LoadMainTag(rd, rd.Name, objPages(PAGE), strPages)
                        Else
                            LoadSkip(rd, rd.Name)
                        End If
                    Else

                        If rd.Name = "RECTANGLE" Then
                            RECTANGLE = rd.GetAttribute("index")
                            If (intNen = -1 OrElse intNen = RECTANGLE) Then
                                LoadMainTag(rd, rd.Name, objRectangle(RECTANGLE), strPages)
                            Else
                                LoadSkip(rd, rd.Name)
                            End If
                        Else

                            If rd.Name = "YOBI" Then
                                YOBI = rd.GetAttribute("index")
                                ' YOBI and TSUIKA pass Nothing for strPages, so every child
                                ' element is read into them.
                                LoadMainTag(rd, rd.Name, objYobi(YOBI), Nothing)

                            Else

                                If rd.Name = "TSUIKA" Then
                                    TSUIKA = rd.GetAttribute("index")
                                    LoadMainTag(rd, rd.Name, objTsuika(TSUIKA), Nothing)

                                Else


                                    If rd.Name = "SYSTEM" Then
                                        LoadMainTag(rd, rd.Name, objSys, Nothing)

                                    Else

                                        If rd.Name = "BETSU" Then
                                            BETSU = rd.GetAttribute("index")
                                            If (intNen = -1 OrElse intNen = BETSU) Then
                                                ' BETSU and WK load into G_Betsu and G_Works instead
                                                ' of the objects passed in as arguments.
                                                Call LoadMainTag(rd, rd.Name, G_Betsu(BETSU), Nothing)
                                            Else
                                                LoadSkip(rd, rd.Name)
                                            End If
                                        Else

                                            If rd.Name = "WK" Then
                                                WK = rd.GetAttribute("index")
                                                If (intNen = -1 OrElse intNen = WK) Then
                                                    Call LoadMainTag(rd, rd.Name, G_Works(WK), Nothing)
                                                Else
                                                    LoadSkip(rd, rd.Name)
                                                End If
                                            Else
                                                ' Any top-level name not handled above is skipped,
                                                ' so that its children are not read as ROOT
                                                ' children.
                                                LoadSkip(rd, rd.Name)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                Else
                    '対象のタグでない -> スキップ
                    LoadSkip(rd, rd.Name)
                End If
            End If
        End While

    End Sub

    ''' ----------------------------------------------------------------
    ''' <summary>
    '''     指定されたタグをスキップする。
    ''' </summary>
    ''' <param name="rd">  </param>
    ''' <param name="strTag">   終端タグまでスキップする。 </param>
    ''' ----------------------------------------------------------------
    Public Shared Sub LoadSkip(ByVal rd As XmlTextReader, _
                               ByVal strTag As String)

        ' A self-closing element has no end tag, so reading further would consume the nodes that
        ' follow it.
        If rd.IsEmptyElement Then Exit Sub
        While rd.Read()
            If rd.NodeType = XmlNodeType.EndElement Then
                If rd.Name = strTag Then Exit While
            End If

            If rd.NodeType <> XmlNodeType.Element Then
                'nop

            Else
                '子要素の場合 -> 再帰
                LoadSkip(rd, rd.Name)
            End If
        End While

    End Sub

    ''' <summary>
    ''' Reads the children of the element strTag until its end tag, and passes each child whose name
    ''' is in strPages (or every child, when strPages is Nothing) to LoadTag against target.
    ''' Exceptions are rethrown to LoadXML, which turns them into a False result.
    ''' </summary>
    Public Shared Sub LoadMainTag(ByVal rd As XmlTextReader, _
                                  ByVal strTag As String, _
                                  ByVal target As Object, _
                                  ByVal strPages As String())
        Dim strPAGE As String
        Dim blnTARGET As Boolean
        Try
            While rd.Read()
                If rd.NodeType = XmlNodeType.EndElement AndAlso rd.Name = strTag Then Exit While
                If rd.NodeType <> XmlNodeType.Element Then
                    'nop
                Else

                    '目的のタグだけを読み込む。
                    blnTARGET = False
                    If Not strPages Is Nothing Then
                        For Each strPAGE In strPages
                            If strPAGE = rd.Name Then blnTARGET = True
                        Next
                    Else
                        blnTARGET = True
                    End If

                    If blnTARGET Then
                        LoadTag(rd, rd.Name, target)

                    Else
                        '対象のタグでない -> スキップ
                        LoadSkip(rd, rd.Name)
                    End If


                End If
            End While
        Catch ex As Exception
            Throw
        Finally
        End Try
    End Sub

    Public Shared Sub LoadTag(ByVal rd As XmlTextReader, _
                              ByVal strTag As String, _
                              ByVal target As Object)

        ' These three spellings are rewritten to the property's spelling, because the reflection
        ' lookup below matches names case-sensitively.
        If strTag = "SEIKATSUYosu" Then strTag = "SeikatsuYosu"
        If strTag = "HyoTeiKigo" Then strTag = "HyoteiKigo"
        If strTag = "Detailkihon" Then strTag = "DetailKihon"

        ' Elements with attributes are treated as indexed: they address Item(index) of a
        ' collection property, and -1 means a plain property.
        Dim intIndex As Integer = -1 '配列要素を検索する。
        If rd.HasAttributes Then
            intIndex = rd.GetAttribute("index")
        End If

        ' Reads the current value of the property named by the tag. Child elements are later
        ' resolved against this value.
        Dim objField As Object = target.GetType.InvokeMember(strTag, Reflection.BindingFlags.GetProperty, Nothing, target, New Object() {})
        If intIndex <> -1 Then
            ' The public Item declared on the collection's own type is tried first. This avoids an
            ' ambiguous match when a base type also has Item, and the lookup falls back to any
            ' Item when the type only inherits one.
            Dim pi As Reflection.PropertyInfo = objField.GetType.GetProperty("Item", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
            If pi Is Nothing Then pi = objField.GetType.GetProperty("Item")
            objField = pi.GetValue(objField, New Object() {intIndex})
        End If

        ' A self-closing element such as <Text/> stores an empty string through SetProperty.
        If rd.IsEmptyElement Then
            SetProperty(objField, intIndex, strTag, target, String.Empty)
            Return
        End If

        Try
            ' Records whether any text or child element was seen. If none was seen by the end tag,
            ' as in <Text></Text>, the value is set to an empty string, the same as a self-closing
            ' element.
            Dim blnFlg As Boolean = False
            While rd.Read()
                If rd.NodeType = XmlNodeType.EndElement Then
                    '確実に指定したタグであることを保証するため、変換して比較する。
                    If rd.Name.ToUpper = strTag.ToUpper Then
                        If Not blnFlg Then
                            SetProperty(objField, intIndex, strTag, target, String.Empty)
                        End If
                        Exit While
                    End If
                End If

                If Not rd.NodeType = XmlNodeType.Element AndAlso _
                    Not rd.NodeType = XmlNodeType.Text Then
                    '認識しないタグは無視する(なぜか改行コードがタグ名として認識されるため、
                    'LoadMainTagでタグ名チェックに引っかからないようにここでも実行)

                Else
                    blnFlg = True

                    If rd.NodeType = XmlNodeType.Text Then
                        ' Text content is converted and stored on the target property, or on the
                        ' collection slot when an index is present.
                        SetProperty(objField, intIndex, strTag, target, rd.Value)
                    Else
                        Try
                            ' The property's value becomes the new target, so nested elements map
                            ' to members of that object to any depth.
                            LoadTag(rd, rd.Name, objField)
                        Catch ex As Exception
                            Throw
                        End Try
                    End If
                End If
            End While
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Converts the text to the type the destination needs and stores it, either on the named
    ''' property of target or on Item(intIndex) of the collection that property returns.
    ''' </summary>
    Private Shared Sub SetProperty(ByVal objField As Object, _
                                   ByVal intIndex As Integer, _
                                   ByVal strTag As String, _
                                   ByVal target As Object, _
                                   ByVal strValue As String)
        Dim pi As Reflection.PropertyInfo = target.GetType.GetProperty(strTag)
        Dim objSetVal As Object = Nothing '値は、オブジェクトかプリミティブのいづれか。
        If intIndex = -1 Then

            If pi.PropertyType.Name = "String" Then
                objSetVal = strValue
            ElseIf pi.PropertyType.Name = "Integer" Then
                objSetVal = CInt(strValue)
            ElseIf pi.PropertyType.Name = "Single" Then
                objSetVal = CSng(strValue)
            ElseIf pi.PropertyType.Name = "Boolean" Then
                ' Only the exact text "True" gives True. Any other text, such as "true" or "1",
                ' gives False.
                If strValue = "True" Then
                    objSetVal = True
                Else
                    objSetVal = False
                End If
            ElseIf pi.PropertyType.Name = "Decimal" Then
                objSetVal = CDec(strValue)
            Else
                ' Any type not named above is converted with CInt.
                objSetVal = CInt(strValue)
            End If


            Try
                pi.SetValue(target, objSetVal, Nothing)
            Catch ex As Exception
                Throw
            End Try
        Else
            '配列の場合
            If TypeOf (objField) Is String Then
                objSetVal = strValue
            ElseIf TypeOf (objField) Is Boolean Then
                If strValue = "True" Then
                    objSetVal = True
                Else
                    objSetVal = False
                End If
            Else
                objSetVal = CInt(strValue)
            End If

            Try
                Dim objArray As Object
                ' objField holds the slot's value, not the collection, so the collection is read
                ' again from target before the slot is written.
                objArray = target.GetType.InvokeMember(strTag, Reflection.BindingFlags.GetProperty, Nothing, target, New Object() {})
                pi = objArray.GetType.GetProperty("Item")
                pi.SetValue(objArray, objSetVal, New Object() {intIndex})

            Catch ex As Exception
                Throw
            End Try


        End If

    End Sub

#End Region

#Region "書込"

    ''' <summary>
    ''' Each instance owns one document, and every element written through it ends up under _Root.
    ''' </summary>
    Private _Document As XmlDocument = Nothing
    Private _Root As XmlElement = Nothing

    Public Sub New()
        _Document = New XmlDocument
        Dim decXML As XmlDeclaration = _Document.CreateXmlDeclaration("1.0", "UTF-8", Nothing)
        ' ROOT is the element that the public LoadXML looks for when reading the file back.
        Dim elRoot As XmlElement = _Document.CreateElement("ROOT")

        _Document.AppendChild(decXML)
        _Document.AppendChild(elRoot)
        _Root = elRoot
    End Sub

    Public Sub SaveXML(strFileName As String)
        _Document.Save(strFileName)
    End Sub

    ''' <summary>
    ''' Adds an empty element under prmParent, or under ROOT when prmParent is Nothing. For example,
    ''' WriteTag(Nothing, "PAGE", 2) gives &lt;PAGE index="2"&gt; under ROOT, which the loader reads
    ''' into objPages(2).
    ''' </summary>
    Public Function WriteTag(ByVal prmParent As XmlElement, strTag As String, Optional ByVal intNen As Integer = -1) As XmlElement
        Dim elTAG As XmlElement = _Document.CreateElement(strTag)
        If intNen <> -1 Then elTAG.SetAttribute("index", intNen.ToString)

        If prmParent Is Nothing Then
            _Root.AppendChild(elTAG)
        Else
            prmParent.AppendChild(elTAG)
        End If

        Return elTAG
    End Function

    ''' <summary>
    ''' Writes a value element whose text is prmValue converted to a string. For example,
    ''' WriteProperty(el, "Keisen", True, 1) gives &lt;Keisen index="1"&gt;True&lt;/Keisen&gt;,
    ''' which LoadTag stores at Item(1).
    ''' </summary>
    Public Sub WriteProperty(ByVal prmParent As XmlElement, strTag As String, prmValue As Object, Optional intIndex As Integer = -1)
        Dim objPENDING As XmlElement = _Document.CreateElement(strTag)

        If intIndex <> -1 Then objPENDING.SetAttribute("index", intIndex)
        objPENDING.InnerText = prmValue
        prmParent.AppendChild(objPENDING)

    End Sub

#End Region

    ''' <summary>
    ''' Builds the full path of a settings file under ComShare.GL.Path.P_XmlPass. Default files are
    ''' picked by paper type and pattern from the DEF subfolder, and any other file is named after
    ''' strSyosikiMei.
    ''' </summary>
    Public Shared Function GetXmlFileName(ByVal blnDefaultFlg As Boolean, _
                                          ByVal strSyosikiMei As String, _
                                          Optional ByVal prmPaperType As mdlDefine.EnumPaperType = mdlDefine.EnumPaperType.A4_4, _
                                          Optional ByVal prmPattern As mdlDefine.EnumPattern = mdlDefine.EnumPattern.A) As String

        Dim strFnm As String = String.Empty

        If blnDefaultFlg Then
            If prmPaperType = mdlDefine.EnumPaperType.A4_4 Then
                Select Case prmPattern
                    Case mdlDefine.EnumPattern.A
                        strFnm = C_FnmXmlDefaultA_A4_4
                    Case mdlDefine.EnumPattern.B
                        strFnm = C_FnmXmlDefaultB_A4_4
                    Case mdlDefine.EnumPattern.C
                        strFnm = C_FnmXmlDefaultC_A4_4
                    ' An unknown pattern falls back to pattern A of the same paper type, and the
                    ' same holds in the two blocks below.
                    Case Else
                        strFnm = C_FnmXmlDefaultA_A4_4
                End Select
            ElseIf prmPaperType = mdlDefine.EnumPaperType.A4_3 Then
                Select Case prmPattern
                    Case mdlDefine.EnumPattern.A
                        strFnm = C_FnmXmlDefaultA_A4_3
                    Case mdlDefine.EnumPattern.B
                        strFnm = C_FnmXmlDefaultB_A4_3
                    Case mdlDefine.EnumPattern.C
                        strFnm = C_FnmXmlDefaultC_A4_3
                    Case Else
                        strFnm = C_FnmXmlDefaultA_A4_3
                End Select
            ElseIf prmPaperType = mdlDefine.EnumPaperType.A3_1 Then

                Select Case prmPattern
                    Case mdlDefine.EnumPattern.A
                        strFnm = C_FnmXmlDefaultA_A3_1
                    Case mdlDefine.EnumPattern.B
                        strFnm = C_FnmXmlDefaultB_A3_1
                    Case mdlDefine.EnumPattern.C
                        strFnm = C_FnmXmlDefaultC_A3_1
                    Case Else
                        strFnm = C_FnmXmlDefaultA_A3_1
                End Select
            End If

            '****************************************
            '* デフォルトだったら、デフォルト配下のXML
            '****************************************
            strFnm = System.IO.Path.Combine("DEF", strFnm)

        Else
            ' A form named "Form1", for example, resolves to Form1.xml directly under the XML
            ' folder.
            strFnm = strSyosikiMei & ".xml"
        End If


        Return System.IO.Path.Combine(ComShare.GL.Path.P_XmlPass, strFnm)
    End Function
End Class
