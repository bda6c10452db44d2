''' <summary>
''' Plain property holders that describe a table's layout. Row and column records pair a SizeType
''' with a height or width and a flag. Cell records carry position, font, alignment, text, a keisen
''' setting, spans and spare string and decimal slots. No behaviour is defined, so callers set and
''' read every value.
''' </summary>
Public Class TsutiTableRow
  Public Property SizeType As SizeType
  Public Property Height As Single
  Public Property Hyoji As Boolean
End Class

Public Class TsutiTableColumn
  Public Property SizeType As SizeType
  Public Property Width As Single
  Public Property Hyoji As Boolean
End Class


Public Class TsutiTableCell
  Public Property Row As Integer
  Public Property Column As Integer
  Public Property FontName As String
  Public Property FontSize As Single
  Public Property FontStyle As String
  Public Property TextAlign As ContentAlignment
  Public Property Text As String
  Public Property TextHoko As EnumTateYoko

  ''' <summary>
  ''' Auto-initialised with New, so each cell gets its own instance instead of Nothing.
  ''' </summary>
  Public Property KeisenType As New TsutiKeisenType
  Public Property KeisenUmu As Boolean

  Public Property Field As String
  Public Property LinkFlg As Boolean
  ''' <summary>
  ''' Both spans default to 0 until a caller sets them.
  ''' </summary>
  Public Property RowSpan As Integer
  Public Property ColumnSpan As Integer
  Public Property NothingFlg As Boolean
  Public Property YukoFlg As Boolean
  Public Property S1 As String
  Public Property S2 As String
  Public Property S3 As String
  Public Property V1 As Decimal
  Public Property V2 As Decimal
  Public Property V3 As Decimal
End Class
