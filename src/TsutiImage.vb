' Holds two independent image slots and persists them to XML. Each slot has a stored file name, a
' pending source file, an update mode and an owning Entity. CopyProperty turns a source object's
' slot state into pending work on this object, and WriteXML then does that work on disk before it
' writes the element. Mode 1 saves the pending file in place of the stored one and mode 2 deletes
' the stored file. Mode 0 keeps the stored file, or saves a fresh copy of it when not overwriting.
' WriteXML resets both modes to 0, so each pending change is carried out by one call.
Imports ComShare

Public Class TsutiImage
    '
    ' 12.08.15 追加
    '

    Public Sub New()
    End Sub

    Public Property Image1 As String
    Public Property Image1FileName As String
    Public Property AddImage1File As String = String.Empty
    ''' <summary>
    ''' Update mode for slot 1, as read by CopyProperty and WriteXML: 0, 1 or 2.
    ''' </summary>
    Public Property Setting1 As Integer = 0
    ''' <summary>
    ''' Must be set before WriteXML saves slot 1, because its EntityPage.Nen is passed to SaveImage.
    ''' </summary>
    Public Property ENT1 As Entity = Nothing        '90.  1.12 半角追加

    Public Property Image2 As String
    Public Property Image2FileName As String
    Public Property AddImage2File As String = String.Empty
    Public Property Setting2 As Integer = 0
    Public Property ENT2 As Entity = Nothing        '90.  1.12 半角追加

    ''' <summary>
    ''' プロパティをコピーする
    ''' </summary>
    ''' <param name="prmDAT"></param>
    ''' <remarks></remarks>
    Public Sub CopyProperty(ByVal prmDAT As TsutiImage, blnUmu1 As Boolean, blnUmu2 As Boolean)
        Me.Image1 = prmDAT.Image1
        Me.Image2 = prmDAT.Image2

        ' A source in mode 0 with a stored file becomes mode 1 here, pointing at the same file
        ' name under the image folder's "gako" subfolder, so the next WriteXML saves it as a new
        ' file for this object. For example, a stored "x\abc.png" gives AddImage1File =
        ' P_ImagePass\gako\abc.png. A source in any other mode except 2 passes on its pending
        ' file, mode 2 is copied as it is, and the stored file name itself is never copied.
        If prmDAT.Setting1 <> 2 Then
            If prmDAT.Setting1 = 0 Then
                If Not String.IsNullOrEmpty(prmDAT.Image1FileName) Then
                    Me.AddImage1File = System.IO.Path.Combine(GL.Path.P_ImagePass, "gako", System.IO.Path.GetFileName(prmDAT.Image1FileName))
                    Me.Setting1 = 1
                Else
                    Me.Setting1 = 0
                End If
            Else
                Me.AddImage1File = prmDAT.AddImage1File
                Me.Setting1 = 1
            End If

        Else
            Me.Setting1 = prmDAT.Setting1
        End If

        ' Slot 2 follows the same rules as slot 1.
        If prmDAT.Setting2 <> 2 Then
            If prmDAT.Setting2 = 0 Then
                If Not String.IsNullOrEmpty(prmDAT.Image2FileName) Then
                    Me.AddImage2File = System.IO.Path.Combine(GL.Path.P_ImagePass, "gako", System.IO.Path.GetFileName(prmDAT.Image2FileName))
                    Me.Setting2 = 1
                Else
                    Me.Setting2 = 0
                End If
            Else
                Me.AddImage2File = prmDAT.AddImage2File
                Me.Setting2 = 1
            End If
        Else
            Me.Setting2 = prmDAT.Setting2
        End If
    End Sub

    ''' <summary>
    ''' XMLを保存
    ''' </summary>
    ''' <param name="XML"></param>
    ''' <param name="prmParent"></param>
    ''' <param name="strTag"></param>
    ''' <remarks></remarks>
    Public Sub WriteXML(ByVal XML As TsutiXml, ByVal prmParent As System.Xml.XmlElement, ByVal strTag As String, ByVal blnOverWrite As Boolean)
        Dim objTag As System.Xml.XmlElement

        ' Slot 1 is saved when its mode is 1, or when it is 0, not overwriting and has a stored
        ' name. For example, mode 0 with blnOverWrite True leaves the name untouched, while the
        ' same state with False stores a new copy and replaces Image1FileName with SaveImage's
        ' result.
        If Setting1 <> 1 AndAlso (Setting1 = 2 OrElse blnOverWrite OrElse String.IsNullOrEmpty(Image1FileName)) Then
            'pass
        Else
            ' Deleting the old file before saving keeps a replaced image from being left on disk.
            If Setting1 = 1 Then
                ' 前のイメージを削除する
                If Not String.IsNullOrEmpty(Image1FileName) Then
                    DeleteImage(Image1FileName)
                End If
            End If
            If Setting1 = 0 Then
                Image1FileName = SaveImage(GetImageFileName(Image1FileName), ENT1.EntityPage.Nen, "gako1")   '2016/02/26 タブレット
            Else
                Image1FileName = SaveImage(AddImage1File, ENT1.EntityPage.Nen, "gako1")     '2016/02/26 タブレット
            End If
        End If

        ' Mode 2 removes the stored file and clears the name, so the XML written below carries an
        ' empty file name.
        If Setting1 = 2 Then
            DeleteImage(Image1FileName)
            Image1FileName = String.Empty
        End If

        ' Slot 2 uses the same save decision as slot 1.
        If Setting2 <> 1 AndAlso (Setting2 = 2 OrElse blnOverWrite OrElse String.IsNullOrEmpty(Image2FileName)) Then
            'pass
        Else
            If Setting2 = 1 Then
                ' 前のイメージを削除する
                If Not String.IsNullOrEmpty(Image2FileName) Then
                    DeleteImage(Image2FileName)
                End If
            End If
            If Setting2 = 0 Then
                Image2FileName = SaveImage(GetImageFileName(Image2FileName), ENT2.EntityPage.Nen, "gako2")    '2016/02/26 タブレット
            Else
                Image2FileName = SaveImage(AddImage2File, ENT2.EntityPage.Nen, "gako2")     '2016/02/26 タブレット
            End If
        End If

        If Setting2 = 2 Then
            DeleteImage(Image2FileName)
            Image2FileName = String.Empty
        End If

        '画像を取り込み済みなので、更新区分を初期化する
        Me.Setting1 = 0
        Me.Setting2 = 0

        ' Only the two texts and the two stored names are written; pending files and modes are not
        ' persisted.
        objTag = XML.WriteTag(prmParent, strTag, -1)
        XML.WriteProperty(objTag, "Image1", Me.Image1, -1)
        XML.WriteProperty(objTag, "Image1FileName", Me.Image1FileName, -1)
        XML.WriteProperty(objTag, "Image2", Me.Image2, -1)
        XML.WriteProperty(objTag, "Image2FileName", Me.Image2FileName, -1)
    End Sub

End Class
