''' <summary>
''' Describes a one-row table of up to three columns (grade/class, attendance number and pupil name)
''' and applies it to an Entity. Visibility flags and widths are plain properties. The Ex wrappers
''' add side effects: changing a visibility flag rebalances default widths through SetColWidth, and
''' setting a width marks that column as fixed. CopyProperty and WriteXML copy and serialise the raw
''' state. SetEntity turns that state into the Entity's cells, column types, labels and visibility.
''' </summary>
Public Class TsutiJidoInfo
    Public Sub New()
        '初期値
        Me.GakunenUmu = False       '学年（組）欄（行）有無
        Me.KumiUmu = False          '学年（組）欄（列）有無
        Me.KeisenType = New TsutiKeisenType  '罫線タイプ
        ' -1 is the initial value handed to the name cell's HKintoWarituke in SetEntity.
        Me.KintoWarituke = -1       '均等割付の有無（スプレッドのプロパティとして使用）
    End Sub

    ''' <summary>
    ''' Combined grade-and-class flag; together with GakunenUmu and KumiUmu it decides whether the
    ''' first column is shown and which label it gets.
    ''' </summary>
    Public Property GakunenkumiUmu As Boolean           '学年（組）欄（行）有無
    Public Property GakunenUmu As Boolean               '学年（組）欄（行）有無
    Public Property KumiUmu As Boolean                  '学年（組）欄（列）有無
    Public Property SyussekiNoUmu As Boolean            '出席番号欄（列）有無
    Public Property JidoUmu As Boolean                  '児童氏名欄（列）有無
    Public Property FontSize As Single                  'フォントサイズ
    Public Property Keisen As Boolean                   '罫線の有無
    Public Property KeisenType As TsutiKeisenType       '罫線タイプ
    ''' <summary>
    ''' Only when a column's Flg is true does SetEntity set that column's type at all.
    ''' </summary>
    Public Property GakunenkumiSizeFlg As Boolean       '学年（組）欄幅
    ''' <summary>
    ''' 1 marks a width set through the Ex property (fixed width in SetEntity), and 2 a width
    ''' assigned by SetColWidth (percentage).
    ''' </summary>
    Public Property GakunenkumiSizeType As Integer
    Public Property GakunenkumiSize As Single           '学年（組）欄幅
    Public Property SyussekiNoSizeFlg As Boolean
    Public Property SyussekiNoSizeType As Integer
    Public Property SyussekiNoSize As Single            '出席番号欄幅
    Public Property JidoSizeFlg As Boolean
    Public Property JidoSizeType As Integer
    Public Property JidoSize As Single                  '児童氏名欄幅
    Public Property KintoWarituke As Integer            '均等割付の有無（スプレッドのプロパティとして使用）

    ''' <summary>
    ''' Shares 100 among the visible columns, counting the grade/class column as visible if any of
    ''' its three flags is set. For example, all three visible gives 25/25/50, and grade/class plus
    ''' name gives 50/50. Hidden columns keep their old widths and nothing changes when none is
    ''' visible. Every type is reset to 2, so a manual width is discarded.
    ''' </summary>
    Private Sub SetColWidth()
        Me.GakunenkumiSizeType = 2
        Me.SyussekiNoSizeType = 2
        Me.JidoSizeType = 2

        If Me.GakunenkumiUmu OrElse Me.GakunenUmu OrElse Me.KumiUmu Then
            If Me.SyussekiNoUmu Then
                If Me.JidoUmu Then
                    Me.GakunenkumiSize = 25
                    Me.SyussekiNoSize = 25
                    Me.JidoSize = 50
                Else
                    Me.GakunenkumiSize = 50
                    Me.SyussekiNoSize = 50
                End If
            Else
                If Me.JidoUmu Then
                    Me.GakunenkumiSize = 50
                    Me.JidoSize = 50
                Else
                    Me.GakunenkumiSize = 100
                End If
            End If
        Else
            If Me.SyussekiNoUmu Then
                If Me.JidoUmu Then
                    Me.SyussekiNoSize = 50
                    Me.JidoSize = 50
                Else
                    Me.SyussekiNoSize = 100
                End If
            Else
                If Me.JidoUmu Then
                    Me.JidoSize = 100
                End If
            End If
        End If

    End Sub

    Public Property GakunenkumiUmuEx As Boolean
        Get
            Return Me.GakunenkumiUmu
        End Get
        Set(value As Boolean)
            ' Recomputes only on an actual change, so assigning the same value again keeps any
            ' manual widths.
            If Not Me.GakunenkumiUmu = value Then
                Me.GakunenkumiUmu = value
                Me.SetColWidth()
            End If
        End Set
    End Property

    Public Property GakunenUmuEx As Boolean
        Get
            Return Me.GakunenUmu
        End Get
        Set(value As Boolean)
            If Not Me.GakunenUmu = value Then
                Me.GakunenUmu = value
                Me.SetColWidth()
            End If
        End Set
    End Property

    Public Property KumiUmuEx As Boolean
        Get
            Return Me.KumiUmu
        End Get
        Set(value As Boolean)
            If Not Me.KumiUmu = value Then
                Me.KumiUmu = value
                Me.SetColWidth()
            End If
        End Set
    End Property

    Public Property SyussekiNoUmuEx As Boolean
        Get
            Return Me.SyussekiNoUmu
        End Get
        Set(value As Boolean)
            If Not Me.SyussekiNoUmu = value Then
                Me.SyussekiNoUmu = value
                Me.SetColWidth()
            End If
        End Set
    End Property

    Public Property JidoUmuEx As Boolean
        Get
            Return Me.JidoUmu
        End Get
        Set(value As Boolean)
            If Not Me.JidoUmu = value Then
                Me.JidoUmu = value
                Me.SetColWidth()
            End If
        End Set
    End Property

    ''' <summary>
    ''' SetEntity registers "JidoInfo.GakunenkumiSizeEx" as column 0's resize target, so this
    ''' property's name is tied to that string. Setting it marks the width as fixed (type 1) until
    ''' SetColWidth runs again.
    ''' </summary>
    Public Property GakunenkumiSizeEx As Single
        Get
            Return Me.GakunenkumiSize
        End Get
        Set(value As Single)
            Me.GakunenkumiSize = value
            Me.GakunenkumiSizeType = 1
        End Set
    End Property

    Public Property SyussekiNoSizeEx As Single
        Get
            Return Me.SyussekiNoSize
        End Get
        Set(value As Single)
            Me.SyussekiNoSize = value
            Me.SyussekiNoSizeType = 1
        End Set
    End Property

    Public Property JidoSizeEx As Single
        Get
            Return Me.JidoSize
        End Get
        Set(value As Single)
            Me.JidoSize = value
            Me.JidoSizeType = 1
        End Set
    End Property


    ''' <summary>
    ''' プロパティをコピーする
    ''' </summary>
    ''' <param name="prmDAT"></param>
    ''' <remarks></remarks>
    Public Sub CopyProperty(ByVal prmDAT As TsutiJidoInfo)
        ' Assigns the plain properties rather than the Ex ones, so the copy keeps the source's
        ' widths and types instead of recomputing them.
        Me.GakunenkumiUmu = prmDAT.GakunenkumiUmu
        Me.GakunenUmu = prmDAT.GakunenUmu
        Me.KumiUmu = prmDAT.KumiUmu
        Me.SyussekiNoUmu = prmDAT.SyussekiNoUmu
        Me.JidoUmu = prmDAT.JidoUmu
        Me.FontSize = prmDAT.FontSize
        Me.Keisen = prmDAT.Keisen
        Me.KeisenType = New TsutiKeisenType(prmDAT.KeisenType)
        Me.GakunenkumiSizeFlg = prmDAT.GakunenkumiSizeFlg
        Me.GakunenkumiSizeType = prmDAT.GakunenkumiSizeType
        Me.GakunenkumiSize = prmDAT.GakunenkumiSize
        Me.SyussekiNoSizeFlg = prmDAT.SyussekiNoSizeFlg
        Me.SyussekiNoSizeType = prmDAT.SyussekiNoSizeType
        Me.SyussekiNoSize = prmDAT.SyussekiNoSize
        Me.JidoSizeFlg = prmDAT.JidoSizeFlg
        Me.JidoSizeType = prmDAT.JidoSizeType
        Me.JidoSize = prmDAT.JidoSize
        Me.KintoWarituke = prmDAT.KintoWarituke
    End Sub

    ''' <summary>
    ''' XMLを保存
    ''' </summary>
    ''' <param name="XML"></param>
    ''' <param name="prmParent"></param>
    ''' <param name="strTag"></param>
    ''' <remarks></remarks>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String)
        Dim objTag As System.Xml.XmlElement

        ' Writes one child element named by strTag with one entry per field; the line style is
        ' nested as its own "KeisenType" element through its WriteXML. These names are the XML
        ' keys, so renaming one changes the saved format.
        objTag = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objTag, "GakunenkumiUmu", Me.GakunenkumiUmu, -1)
        XML.WriteProperty(objTag, "GakunenUmu", Me.GakunenUmu, -1)
        XML.WriteProperty(objTag, "KumiUmu", Me.KumiUmu, -1)
        XML.WriteProperty(objTag, "SyussekiNoUmu", Me.SyussekiNoUmu, -1)
        XML.WriteProperty(objTag, "JidoUmu", Me.JidoUmu, -1)
        XML.WriteProperty(objTag, "FontSize", Me.FontSize, -1)
        XML.WriteProperty(objTag, "Keisen", Me.Keisen, -1)
        Me.KeisenType.WriteXML(XML, objTag, "KeisenType")
        XML.WriteProperty(objTag, "GakunenkumiSizeFlg", Me.GakunenkumiSizeFlg, -1)
        XML.WriteProperty(objTag, "GakunenkumiSizeType", Me.GakunenkumiSizeType, -1)
        XML.WriteProperty(objTag, "GakunenkumiSize", Me.GakunenkumiSize, -1)
        XML.WriteProperty(objTag, "SyussekiNoSizeFlg", Me.SyussekiNoSizeFlg, -1)
        XML.WriteProperty(objTag, "SyussekiNoSizeType", Me.SyussekiNoSizeType, -1)
        XML.WriteProperty(objTag, "SyussekiNoSize", Me.SyussekiNoSize, -1)
        XML.WriteProperty(objTag, "JidoSizeFlg", Me.JidoSizeFlg, -1)
        XML.WriteProperty(objTag, "JidoSizeType", Me.JidoSizeType, -1)
        XML.WriteProperty(objTag, "JidoSize", Me.JidoSize, -1)
        XML.WriteProperty(objTag, "KintoWarituke", Me.KintoWarituke, -1)
    End Sub

    ''' <summary>
    ''' プロパティをもとに、エンティティ要素を設定する
    ''' </summary>
    ''' <param name="ENT"></param>
    ''' <param name="prmInitialize"></param>
    ''' <remarks></remarks>
    Public Sub SetEntity(ByVal ENT As Entity, ByVal prmInitialize As Boolean)

        ENT.EntityType = Entity.図形タイプ.表
        ENT.Keisen = Me.Keisen
        ENT.KeisenType = Me.KeisenType
        ENT.Padding = New Padding(2, 2, 2, 2)

        ENT.Cells.UseCellKeisen = False
        ' One row and three columns, with the row filling the entity's height. CInt rounds each
        ' width to the nearest integer, so 33.4 becomes 33.
        ENT.Cells.Initialize(1, 3)
        ENT.Cells.RowHeight(0) = ENT.Size.Height
        ENT.Cells.ColWidth(0) = CInt(Me.GakunenkumiSize)
        ENT.Cells.ColWidth(1) = CInt(Me.SyussekiNoSize)
        ENT.Cells.ColWidth(2) = CInt(Me.JidoSize)

        ' Each string names this class's Ex width property for that column.
        ENT.Cells.ColResize(0) = New Entity.ResizeInfo("JidoInfo.GakunenkumiSizeEx", 1)
        ENT.Cells.ColResize(1) = New Entity.ResizeInfo("JidoInfo.SyussekiNoSizeEx", 1)
        ENT.Cells.ColResize(2) = New Entity.ResizeInfo("JidoInfo.JidoSizeEx", 1)

        ' Type 1 gives a fixed width; any other type gives a percentage that shares out hidden
        ' columns' space. Columns 1 and 2 follow the same rule.
        If Me.GakunenkumiSizeFlg Then
            If Me.GakunenkumiSizeType = 1 Then
                ENT.Cells.ColType(0) = Entity.EntityCells.EnumColType.固定幅
            Else
                ENT.Cells.ColType(0) = Entity.EntityCells.EnumColType.パーセント_非表示振り分け
            End If
        End If

        If Me.SyussekiNoSizeFlg Then
            If Me.SyussekiNoSizeType = 1 Then
                ENT.Cells.ColType(1) = Entity.EntityCells.EnumColType.固定幅
            Else
                ENT.Cells.ColType(1) = Entity.EntityCells.EnumColType.パーセント_非表示振り分け
            End If
        End If

        If Me.JidoSizeFlg Then
            If Me.JidoSizeType = 1 Then
                ENT.Cells.ColType(2) = Entity.EntityCells.EnumColType.固定幅
            Else
                ENT.Cells.ColType(2) = Entity.EntityCells.EnumColType.パーセント_非表示振り分け
            End If
        End If

        ENT.Cells.Item(0, 0).FontName = G_System.SYSTEM.FontName
        ENT.Cells.Item(0, 0).Alignment = System.Drawing.ContentAlignment.MiddleCenter
        ' The label doubles as the import column name. The combined flag, or both grade and class,
        ' gives "学年・組", grade alone gives "学年(年)", and otherwise "組(組)", which also applies when
        ' the column is hidden.
        If Me.GakunenkumiUmu OrElse (Me.GakunenUmu AndAlso Me.KumiUmu) Then
            ENT.Cells.Item(0, 0).ValueInfo = New TsutiValueInfo(0, "学年・組", False)           'インポート用カラム名
        Else
            If Me.GakunenUmu Then
                ENT.Cells.Item(0, 0).ValueInfo = New TsutiValueInfo(0, "学年(年)", False)       'インポート用カラム名
            Else
                ENT.Cells.Item(0, 0).ValueInfo = New TsutiValueInfo(0, "組(組)", False)       'インポート用カラム名
            End If
        End If

        ENT.Cells.Item(0, 1).FontName = G_System.SYSTEM.FontName
        ENT.Cells.Item(0, 1).Alignment = System.Drawing.ContentAlignment.MiddleCenter
        ENT.Cells.Item(0, 1).ValueInfo = New TsutiValueInfo(0, "出席番号(番)", False)     'インポート用カラム名

        ENT.Cells.Item(0, 2).FontName = G_System.SYSTEM.FontName
        ENT.Cells.Item(0, 2).Alignment = System.Drawing.ContentAlignment.MiddleCenter
        ENT.Cells.Item(0, 2).ValueInfo = New TsutiValueInfo(0, "児童名", False)     'インポート用カラム名

        ' Only the name column receives this setting; the other cells keep theirs.
        ENT.Cells.Item(0, 2).HKintoWarituke = Me.KintoWarituke      '名前の列だけ設定可

        ' Visibility follows the same flags SetColWidth tests, so the shown columns are the ones
        ' that shared the 100.
        ENT.Cells.ColVisible(0) = Me.GakunenkumiUmu OrElse Me.GakunenUmu OrElse Me.KumiUmu
        ENT.Cells.Item(0, 0).FontSize = Me.FontSize

        ENT.Cells.ColVisible(1) = Me.SyussekiNoUmu
        ENT.Cells.Item(0, 1).FontSize = Me.FontSize
        ENT.Cells.ColVisible(2) = Me.JidoUmu
        ENT.Cells.Item(0, 2).FontSize = Me.FontSize
    End Sub

End Class
