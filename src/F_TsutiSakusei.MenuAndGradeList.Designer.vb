Partial Public Class F_TsutiSakusei
    Inherits TsutiMainForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMenuAndGradeList()
        Dim ComplexBorderSide1 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide2 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide3 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide4 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder8 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide1, ComplexBorderSide2, ComplexBorderSide3, ComplexBorderSide4)
        Dim TextCellType34 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide5 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide6 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide7 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide8 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.White)
        Dim ComplexBorder9 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide5, ComplexBorderSide6, ComplexBorderSide7, ComplexBorderSide8)
        Dim TextCellType35 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide9 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide10 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide11 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide12 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder10 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide9, ComplexBorderSide10, ComplexBorderSide11, ComplexBorderSide12)
        Dim TextCellType36 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide13 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide14 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide15 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide16 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder11 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide13, ComplexBorderSide14, ComplexBorderSide15, ComplexBorderSide16)
        Dim TextCellType37 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide17 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide18 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide19 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide20 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder12 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide17, ComplexBorderSide18, ComplexBorderSide19, ComplexBorderSide20)
        Dim TextCellType38 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide21 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide22 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide23 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide24 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder13 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide21, ComplexBorderSide22, ComplexBorderSide23, ComplexBorderSide24)
        Dim TextCellType39 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide25 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide26 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide27 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide28 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine, System.Drawing.Color.White)
        Dim ComplexBorder14 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide25, ComplexBorderSide26, ComplexBorderSide27, ComplexBorderSide28)
        Dim TextCellType40 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide29 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide30 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide31 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide32 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder15 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide29, ComplexBorderSide30, ComplexBorderSide31, ComplexBorderSide32)
        Dim TextCellType41 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide33 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide34 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide35 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide36 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder16 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide33, ComplexBorderSide34, ComplexBorderSide35, ComplexBorderSide36)
        Dim TextCellType42 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide37 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide38 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide39 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide40 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder1 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide37, ComplexBorderSide38, ComplexBorderSide39, ComplexBorderSide40)
        Dim TextCellType43 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide41 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide42 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide43 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide44 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder2 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide41, ComplexBorderSide42, ComplexBorderSide43, ComplexBorderSide44)
        Dim TextCellType44 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide45 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide46 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None, System.Drawing.Color.White)
        Dim ComplexBorderSide47 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide48 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder3 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide45, ComplexBorderSide46, ComplexBorderSide47, ComplexBorderSide48)
        Dim TextCellType45 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide49 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide50 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide51 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide52 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder4 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide49, ComplexBorderSide50, ComplexBorderSide51, ComplexBorderSide52)
        Dim TextCellType46 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide53 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide54 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide55 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide56 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder5 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide53, ComplexBorderSide54, ComplexBorderSide55, ComplexBorderSide56)
        Dim TextCellType47 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide57 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide58 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide59 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide60 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder6 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide57, ComplexBorderSide58, ComplexBorderSide59, ComplexBorderSide60)
        Dim TextCellType48 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim ComplexBorderSide61 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide62 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.None)
        Dim ComplexBorderSide63 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorderSide64 As FarPoint.Win.ComplexBorderSide = New FarPoint.Win.ComplexBorderSide(FarPoint.Win.ComplexBorderSideStyle.ThinLine)
        Dim ComplexBorder7 As FarPoint.Win.ComplexBorder = New FarPoint.Win.ComplexBorder(ComplexBorderSide61, ComplexBorderSide62, ComplexBorderSide63, ComplexBorderSide64)
        Dim TextCellType49 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType50 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType51 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType52 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType53 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim TextCellType54 As FarPoint.Win.Spread.CellType.TextCellType = New FarPoint.Win.Spread.CellType.TextCellType()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_TsutiSakusei))
        Me.sprKakutei_Sheet1.Cells.Get(2, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).Border = ComplexBorder8
        TextCellType34.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).CellType = TextCellType34
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(2, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).Border = ComplexBorder9
        TextCellType35.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).CellType = TextCellType35
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).Value = "４年"
        Me.sprKakutei_Sheet1.Cells.Get(3, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 1).Border = ComplexBorder10
        TextCellType36.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(3, 1).CellType = TextCellType36
        Me.sprKakutei_Sheet1.Cells.Get(3, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(3, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(3, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 2).Border = ComplexBorder11
        TextCellType37.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(3, 2).CellType = TextCellType37
        Me.sprKakutei_Sheet1.Cells.Get(3, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(3, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(3, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 3).Border = ComplexBorder12
        TextCellType38.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(3, 3).CellType = TextCellType38
        Me.sprKakutei_Sheet1.Cells.Get(3, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(3, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(3, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).Border = ComplexBorder13
        TextCellType39.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).CellType = TextCellType39
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(3, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).Border = ComplexBorder14
        TextCellType40.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).CellType = TextCellType40
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).Value = "５年"
        Me.sprKakutei_Sheet1.Cells.Get(4, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 1).Border = ComplexBorder15
        TextCellType41.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(4, 1).CellType = TextCellType41
        Me.sprKakutei_Sheet1.Cells.Get(4, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(4, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(4, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 2).Border = ComplexBorder16
        TextCellType42.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(4, 2).CellType = TextCellType42
        Me.sprKakutei_Sheet1.Cells.Get(4, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(4, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(4, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 3).Border = ComplexBorder1
        TextCellType43.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(4, 3).CellType = TextCellType43
        Me.sprKakutei_Sheet1.Cells.Get(4, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(4, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(4, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).Border = ComplexBorder2
        TextCellType44.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).CellType = TextCellType44
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(4, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).Border = ComplexBorder3
        TextCellType45.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).CellType = TextCellType45
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).Value = "６年"
        Me.sprKakutei_Sheet1.Cells.Get(5, 0).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 1).Border = ComplexBorder4
        TextCellType46.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(5, 1).CellType = TextCellType46
        Me.sprKakutei_Sheet1.Cells.Get(5, 1).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(5, 1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(5, 1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 2).Border = ComplexBorder5
        TextCellType47.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(5, 2).CellType = TextCellType47
        Me.sprKakutei_Sheet1.Cells.Get(5, 2).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(5, 2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(5, 2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 3).Border = ComplexBorder6
        TextCellType48.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(5, 3).CellType = TextCellType48
        Me.sprKakutei_Sheet1.Cells.Get(5, 3).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(5, 3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(5, 3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).Border = ComplexBorder7
        TextCellType49.BackgroundImage = New FarPoint.Win.Picture(Nothing, FarPoint.Win.RenderStyle.Normal, System.Drawing.Color.Empty, 0, FarPoint.Win.HorizontalAlignment.Center, FarPoint.Win.VerticalAlignment.Center)
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).CellType = TextCellType49
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Left
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).Locked = True
        Me.sprKakutei_Sheet1.Cells.Get(5, 4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.ColumnHeader.Visible = False
        Me.sprKakutei_Sheet1.Columns.Get(0).CellType = TextCellType50
        Me.sprKakutei_Sheet1.Columns.Get(0).Locked = True
        Me.sprKakutei_Sheet1.Columns.Get(0).Width = 77.0!
        Me.sprKakutei_Sheet1.Columns.Get(1).CellType = TextCellType51
        Me.sprKakutei_Sheet1.Columns.Get(1).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(1).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(1).Visible = False
        Me.sprKakutei_Sheet1.Columns.Get(1).Width = 16.0!
        Me.sprKakutei_Sheet1.Columns.Get(2).CellType = TextCellType52
        Me.sprKakutei_Sheet1.Columns.Get(2).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(2).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(2).Visible = False
        Me.sprKakutei_Sheet1.Columns.Get(2).Width = 16.0!
        Me.sprKakutei_Sheet1.Columns.Get(3).CellType = TextCellType53
        Me.sprKakutei_Sheet1.Columns.Get(3).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(3).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(3).Visible = False
        Me.sprKakutei_Sheet1.Columns.Get(3).Width = 16.0!
        Me.sprKakutei_Sheet1.Columns.Get(4).CellType = TextCellType54
        Me.sprKakutei_Sheet1.Columns.Get(4).HorizontalAlignment = FarPoint.Win.Spread.CellHorizontalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(4).Locked = True
        Me.sprKakutei_Sheet1.Columns.Get(4).VerticalAlignment = FarPoint.Win.Spread.CellVerticalAlignment.Center
        Me.sprKakutei_Sheet1.Columns.Get(4).Visible = False
        Me.sprKakutei_Sheet1.Columns.Get(4).Width = 16.0!
        Me.sprKakutei_Sheet1.OperationMode = FarPoint.Win.Spread.OperationMode.SingleSelect
        Me.sprKakutei_Sheet1.RowHeader.Columns.Default.Resizable = False
        Me.sprKakutei_Sheet1.RowHeader.Visible = False
        Me.sprKakutei_Sheet1.Rows.Get(0).Height = 24.0!
        Me.sprKakutei_Sheet1.Rows.Get(1).Height = 24.0!
        Me.sprKakutei_Sheet1.Rows.Get(2).Height = 24.0!
        Me.sprKakutei_Sheet1.Rows.Get(3).Height = 24.0!
        Me.sprKakutei_Sheet1.Rows.Get(4).Height = 24.0!
        Me.sprKakutei_Sheet1.Rows.Get(5).Height = 24.0!
        Me.sprKakutei_Sheet1.SelectionPolicy = FarPoint.Win.Spread.Model.SelectionPolicy.Single
        Me.sprKakutei_Sheet1.SelectionUnit = FarPoint.Win.Spread.Model.SelectionUnit.Row
        Me.sprKakutei_Sheet1.ReferenceStyle = FarPoint.Win.Spread.Model.ReferenceStyle.A1
        '
        'cmsMenu2
        '
        Me.cmsMenu2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTsuikaPaste})
        Me.cmsMenu2.Name = "cmsMenu2"
        Me.cmsMenu2.Size = New System.Drawing.Size(116, 26)
        '
        'tsmTsuikaPaste
        '
        Me.tsmTsuikaPaste.Name = "tsmTsuikaPaste"
        Me.tsmTsuikaPaste.Size = New System.Drawing.Size(115, 22)
        Me.tsmTsuikaPaste.Text = "貼り付け"
        '
        'cmsMenu
        '
        Me.cmsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmHensyu, Me.tsmDelete, Me.tsmHide, Me.tsmBringToFront, Me.tsmSentToBack, Me.tsmPointSet, Me.tsmTsuikaCopy})
        Me.cmsMenu.Name = "cmsMenu"
        Me.cmsMenu.Size = New System.Drawing.Size(145, 158)
        '
        'tsmHensyu
        '
        Me.tsmHensyu.Name = "tsmHensyu"
        Me.tsmHensyu.Size = New System.Drawing.Size(144, 22)
        Me.tsmHensyu.Text = "編集"
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.Size = New System.Drawing.Size(144, 22)
        Me.tsmDelete.Text = "削除"
        '
        'tsmHide
        '
        Me.tsmHide.Name = "tsmHide"
        Me.tsmHide.Size = New System.Drawing.Size(144, 22)
        Me.tsmHide.Text = "非表示"
        '
        'tsmBringToFront
        '
        Me.tsmBringToFront.Name = "tsmBringToFront"
        Me.tsmBringToFront.Size = New System.Drawing.Size(144, 22)
        Me.tsmBringToFront.Text = "最前面へ移動"
        '
        'tsmSentToBack
        '
        Me.tsmSentToBack.Name = "tsmSentToBack"
        Me.tsmSentToBack.Size = New System.Drawing.Size(144, 22)
        Me.tsmSentToBack.Text = "最背面へ移動"
        '
        'tsmPointSet
        '
        Me.tsmPointSet.Name = "tsmPointSet"
        Me.tsmPointSet.Size = New System.Drawing.Size(144, 22)
        Me.tsmPointSet.Text = "位置"
        '
        'tsmTsuikaCopy
        '
        Me.tsmTsuikaCopy.Name = "tsmTsuikaCopy"
        Me.tsmTsuikaCopy.Size = New System.Drawing.Size(144, 22)
        Me.tsmTsuikaCopy.Text = "コピー"
        Me.tsmTsuikaCopy.Visible = False
        '
        'ComHimaPicture1
        '
        Me.ComHimaPicture1.BackColor = System.Drawing.Color.Transparent
        Me.ComHimaPicture1.BackgroundImage = My.Resources.Resources.T_ヘッダー
        Me.ComHimaPicture1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ComHimaPicture1.FontSize = 9.0!
        Me.ComHimaPicture1.Location = New System.Drawing.Point(0, 0)
        Me.ComHimaPicture1.Name = "ComHimaPicture1"
        Me.ComHimaPicture1.Size = New System.Drawing.Size(681, 50)
        Me.ComHimaPicture1.TabIndex = 1542
        Me.ComHimaPicture1.TabStop = False
        '
        'ComHimaPicture2
        '
        Me.ComHimaPicture2.BackColor = System.Drawing.Color.Transparent
        Me.ComHimaPicture2.BackgroundImage = My.Resources.Resources.I_タイトルアイコン_通知表指導要録
        Me.ComHimaPicture2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ComHimaPicture2.FontSize = 9.0!
        Me.ComHimaPicture2.Location = New System.Drawing.Point(4, 4)
        Me.ComHimaPicture2.Name = "ComHimaPicture2"
        Me.ComHimaPicture2.Size = New System.Drawing.Size(44, 44)
        Me.ComHimaPicture2.TabIndex = 1543
        Me.ComHimaPicture2.TabStop = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(651, 5)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(187, 14)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "表示する学期の切り替え："
        '
        'lblDummy
        '
        Me.lblDummy.Location = New System.Drawing.Point(457, 8)
        Me.lblDummy.Name = "lblDummy"
        Me.lblDummy.Size = New System.Drawing.Size(16, 19)
        Me.lblDummy.TabIndex = 11
        '
        'btnApplyTsuika
        '
        Me.btnApplyTsuika.BackColor = System.Drawing.Color.Honeydew
        Me.btnApplyTsuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnApplyTsuika.ForeColor = System.Drawing.Color.Green
        Me.btnApplyTsuika.Location = New System.Drawing.Point(958, 26)
        Me.btnApplyTsuika.Name = "btnApplyTsuika"
        Me.btnApplyTsuika.Size = New System.Drawing.Size(80, 25)
        Me.btnApplyTsuika.TabIndex = 1534
        Me.btnApplyTsuika.Text = "全体へ適用"
        Me.btnApplyTsuika.UseVisualStyleBackColor = False
        '
        'F_TsutiSakusei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BottomMenuVisible = False
        Me.BottomVisible = False
        Me.ClassVisible = False
        Me.ClientSize = New System.Drawing.Size(1042, 700)
        Me.Controls.Add(Me.ComHimaPicture2)
        Me.Controls.Add(Me.ComHimaPicture1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.GakiVisible = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "F_TsutiSakusei"
        Me.Tag = ""
        Me.Text = "通知表の書式設定"
        Me.Title = "通知表の書式設定"
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.Controls.SetChildIndex(Me.ComHimaPicture1, 0)
        Me.Controls.SetChildIndex(Me.pnlBottom, 0)
        Me.Controls.SetChildIndex(Me.pnlRight, 0)
        Me.Controls.SetChildIndex(Me.pnlFill, 0)
        Me.Controls.SetChildIndex(Me.ComHimaPicture2, 0)
        Me.Controls.SetChildIndex(Me.cmbClass, 0)
        Me.Controls.SetChildIndex(Me.cmbGaki, 0)
        Me.pnlFill.ResumeLayout(False)
        Me.pnlFill.PerformLayout()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlRight.ResumeLayout(False)
        Me.tcrShoshiki.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnlHyo.ResumeLayout(False)
        Me.pnlHyo.PerformLayout()
        Me.pnlHyoSyukketsuMitomein.ResumeLayout(False)
        Me.pnlPatternHyoC.ResumeLayout(False)
        Me.pnlPatternHyoC.PerformLayout()
        Me.pnlHyoMitomein.ResumeLayout(False)
        Me.pnlHyoMitomein.PerformLayout()
        Me.pnlHyoSyukketsu.ResumeLayout(False)
        Me.pnlHyoSyukketsu.PerformLayout()
        Me.pnlHyoHyoshi.ResumeLayout(False)
        Me.pnlHyoHyoshi.PerformLayout()
        CType(Me.txtHyoKocho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoGako, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoAyumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPatternHyoA.ResumeLayout(False)
        Me.pnlPatternHyoA.PerformLayout()
        CType(Me.txtHyoYearTarget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyoKyoikuTarget, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHyoPattern.ResumeLayout(False)
        Me.pnlHyoPattern.PerformLayout()
        Me.pnlHyoReport.ResumeLayout(False)
        Me.pnlHyoReport.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.pnlGak.ResumeLayout(False)
        Me.pnlGak.PerformLayout()
        Me.pnlGakGakusyu.ResumeLayout(False)
        Me.pnlGakGakusyu.PerformLayout()
        Me.pnlGakGakusyuSyoken.ResumeLayout(False)
        Me.pnlGakGakusyuSyoken.PerformLayout()
        Me.pnlGakGakusyuHyoka.ResumeLayout(False)
        Me.pnlGakGakusyuHyoka.PerformLayout()
        Me.pnlGakHyoka.ResumeLayout(False)
        Me.pnlGakHyoka.PerformLayout()
        Me.pnlGakReport.ResumeLayout(False)
        Me.pnlGakReport.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.pnlSei.ResumeLayout(False)
        Me.pnlSei.PerformLayout()
        Me.pnlSeiSeikatsu.ResumeLayout(False)
        Me.pnlSeiSeikatsu.PerformLayout()
        Me.pnlSeiSyukketsu.ResumeLayout(False)
        Me.pnlSeiSyukketsu.PerformLayout()
        Me.pnlSeiMitomein.ResumeLayout(False)
        Me.pnlSeiMitomein.PerformLayout()
        Me.pnlSeiTokkatsu.ResumeLayout(False)
        Me.pnlSeiTokkatsu.PerformLayout()
        Me.pnlSeiHyoka.ResumeLayout(False)
        Me.pnlSeiHyoka.PerformLayout()
        Me.pnlSeiReport.ResumeLayout(False)
        Me.pnlSeiReport.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.pnlSyu.ResumeLayout(False)
        Me.pnlSyu.PerformLayout()
        Me.pnlSyuSyuryosyo.ResumeLayout(False)
        Me.pnlSyuSyuryosyo.PerformLayout()
        Me.pnlPatternSyuC.ResumeLayout(False)
        Me.pnlPatternSyuC.PerformLayout()
        Me.pnlSyuMitomein.ResumeLayout(False)
        Me.pnlSyuMitomein.PerformLayout()
        Me.pnlSyuSyukketsu.ResumeLayout(False)
        Me.pnlSyuSyukketsu.PerformLayout()
        Me.pnlPatternSyuB.ResumeLayout(False)
        Me.pnlPatternSyuB.PerformLayout()
        Me.pnlSyuPattern.ResumeLayout(False)
        Me.pnlSyuPattern.PerformLayout()
        Me.pnlSyuReport.ResumeLayout(False)
        Me.pnlSyuReport.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlBackGround.ResumeLayout(False)
        Me.pnlMargin.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.sprKakutei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sprKakutei_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsMenu2.ResumeLayout(False)
        Me.cmsMenu.ResumeLayout(False)
        CType(Me.ComHimaPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComHimaPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
