' Wraps a TsutiSystem instance and writes it under a top-level SYSTEM XML element.
Imports System.Xml

Public Class TsutiSystemMain
    Public Property SYSTEM As TsutiSystem = New TsutiSystem

    '通知記録表設定 XML書き込み
    Public Sub WriteXML(XML As TsutiXml)
        Dim newNode As XmlElement = XML.WriteTag(Nothing, "SYSTEM")
        SYSTEM.WriteXML(XML, newNode)
    End Sub
End Class
