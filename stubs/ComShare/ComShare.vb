' Stands in for ComShare's globals (GL), utilities (clsUtil) and constants (CS).
Namespace ComShare.GL
    ' The data folders and files, all under one root: %TSUTI_DATA_DIR%, else "Data" beside the program.
    Public Class clsPath
        Private Function Dir(ParamArray parts() As String) As String
            Dim root = Environment.GetEnvironmentVariable("TSUTI_DATA_DIR")
            If String.IsNullOrEmpty(root) Then root = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
            Return System.IO.Path.Combine({root}.Concat(parts).ToArray())
        End Function
        Public ReadOnly Property P_XmlPass As String
            Get
                Return Dir("XML")
            End Get
        End Property
        Public ReadOnly Property P_ImagePass As String
            Get
                Return Dir("Image")
            End Get
        End Property
        Public ReadOnly Property P_ExcelPass As String
            Get
                Return Dir("Excel")
            End Get
        End Property
        Public ReadOnly Property P_TemporaryPath As String
            Get
                Return Dir("Temp")
            End Get
        End Property
        Public ReadOnly Property P_BackupPass As String
            Get
                Return Dir("Backup")
            End Get
        End Property
        Public ReadOnly Property P_DBPass As String
            Get
                Return Dir("DB", "TuchiData.db")
            End Get
        End Property
        Public ReadOnly Property P_ORIGINALDB As String
            Get
                Return Dir("DB", "TuchiDefault.db")
            End Get
        End Property
        Public ReadOnly Property P_LanDBPass As String
            Get
                Return Dir("LanDB", "TuchiData.db")
            End Get
        End Property
    End Class

    Public Module mdlPath
        Public ReadOnly Path As New clsPath
        ' The school DB is the LAN one when %TSUTI_LANDB% is 1.
        Public ReadOnly Property P_LanDBFlg As Boolean
            Get
                Return Environment.GetEnvironmentVariable("TSUTI_LANDB") = "1"
            End Get
        End Property
    End Module

    Public Module clsGlobal
        Private _Nendo As Integer
        ' The school year from the school DB; without a readable DB, that of today (years start in April).
        Public ReadOnly Property G_Nendo As Integer
            Get
                If _Nendo = 0 Then
                    Dim db As New ComLib.DB.clsDB
                    Try
                        db.Connect(If(P_LanDBFlg, Path.P_LanDBPass, Path.P_DBPass), False)
                        _Nendo = CInt(db.Scalar("SELECT Val FROM SY_SYSTEM WHERE Key='NENDO'"))
                    Catch ex As Exception
                    Finally
                        db.DisConnect(False)
                    End Try
                End If
                Return If(_Nendo <> 0, _Nendo, Today.AddMonths(-3).Year)
            End Get
        End Property
    End Module
End Namespace

Namespace ComShare
    Public Class clsUtil
        ' The left part of s that fits in n bytes of Shift_JIS.
        Public Shared Function LeftB(s As String, n As Integer) As String
            Dim enc = System.Text.Encoding.GetEncoding(932), i = 0
            While i < s.Length AndAlso enc.GetByteCount(s.Substring(0, i + 1)) <= n
                i += 1
            End While
            Return s.Substring(0, i)
        End Function

        ' Rounds half away from zero to d decimals.
        Public Shared Function ToHalfAdjust(v As Double, d As Integer) As Double
            Return Math.Round(v, d, MidpointRounding.AwayFromZero)
        End Function

        ' Cuts to d decimals toward zero.
        Public Shared Function ToRoundDown(v As Double, d As Integer) As Double
            Return Math.Truncate(v * 10 ^ d) / 10 ^ d
        End Function

        ' Asks where to save an Excel file (suggested: layout name and file name), copies the template
        ' from the Excel folder there and returns the path; "" when cancelled.
        Public Shared Function ExcelSaveFileDialogSyoshikiMei(owner As IWin32Window, template As String, fileName As String, syoshikiMei As String) As String
            Using dlg As New SaveFileDialog With {.FileName = syoshikiMei & "_" & fileName, .Filter = "Excel (*.xlsx;*.xls)|*.xlsx;*.xls", .OverwritePrompt = True}
                If dlg.ShowDialog(owner) <> DialogResult.OK Then Return ""
                Dim src = System.IO.Path.Combine(GL.Path.P_ExcelPass, template)
                If System.IO.File.Exists(src) Then System.IO.File.Copy(src, dlg.FileName, True)
                Return dlg.FileName
            End Using
        End Function
    End Class
End Namespace

Namespace ComShare.CS
    Public Class clsCst
        Public Enum 出欠の記録入力方法
            詳細に入力 = 1
            月ごとに入力
            授業日と欠席のみの入力
            要出席日数の入力
        End Enum
    End Class

    Public Class InputCharTypeExtend
        ' The code an input mode is stored under (TC_FNC.Syuseki).
        Public Shared Function ToID(e As clsCst.出欠の記録入力方法) As String
            Return CInt(e).ToString()
        End Function
    End Class
End Namespace
