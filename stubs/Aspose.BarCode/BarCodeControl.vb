' Stand-in for the Aspose.BarCode control (not served by any registry): it draws CodeText as a
' Code 128 bar code, made by the ZXing.Net package, and hands the same picture out as BarCodeImage.
Imports ZXing

Namespace Global.Aspose.BarCode.Windows.Forms

    Public Class BarCodeControl
        Inherits Control

        Private _codeText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Property CodeText() As String
            Get
                Return _codeText
            End Get
            Set(ByVal value As String)
                _codeText = value
                Invalidate()
            End Set
        End Property

        ''' <summary>CodeText as a Code 128 bar code, the text under the bars, at least the control's size.</summary>
        Public ReadOnly Property BarCodeImage() As Image
            Get
                Dim writer As New BarcodeWriter()
                writer.Format = BarcodeFormat.CODE_128
                writer.Options.Width = Width
                writer.Options.Height = Height
                writer.Options.Margin = 2
                Return writer.Write(_codeText)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _codeText = "" OrElse Width < 1 OrElse Height < 1 Then Return
            Try
                Using img As Image = BarCodeImage
                    e.Graphics.DrawImage(img, ClientRectangle)
                End Using
            Catch ex As ArgumentException
                ' Code 128 holds ASCII only: other text leaves the control blank.
            End Try
        End Sub

        ' The designer's settings of the vendor's control. The bar code is always Code 128, drawn
        ' to fit the control, so these are kept and not read.
        Public Property CaptionAbove As Caption
        Public Property CaptionBelow As New Caption("", False, StringAlignment.Near, 0, Color.Black, Nothing)
        Public Property SymbologyType As Symbology
        Public Property Code128CodeSet As Code128CodeSet
        Public Property CodeLocation As CodeLocation
        Public Property CodeTextAlignment As StringAlignment
        Public Property CodeTextColor As Color
        Public Property CodeTextFont As Font
        Public Property CodeTextSpace As Single
        Public Property AspectRatio As Single
        Public Property AustraliaPostFormatControlCode As AustraliaPostFormatControlCode
        Public Property AztectErrorLevel As Integer
        Public Property BarHeight As Single
        Public Property BorderColor As Color
        Public Property BorderDashStyle As BorderDashStyle
        Public Property BorderVisible As Boolean
        Public Property BorderWidth As Single
        Public Property CodabarStartSymbol As CodabarSymbol
        Public Property CodabarStopSymbol As CodabarSymbol
        Public Property Columns As Integer
        Public Property Rows As Integer
        Public Property DataMatrixEncodeMode As DataMatrixEncodeMode
        Public Property EnableChecksum As Boolean
        Public Property EnableEscape As Boolean
        Public Property GraphicsUnit As System.Drawing.GraphicsUnit
        Public Property ImageHeight As Single
        Public Property ImageWidth As Single
        Public Property ImageQuality As ImageQualityMode
        Public Property ITF14BorderType As ITF14BorderType
        Public Property MacroPdf417FileID As Integer
        Public Property MacroPdf417LastSegment As Boolean
        Public Property MacroPdf417SegmentID As Integer
        Public Property Margins As MarginsF
        Public Property Pdf417CompactionMode As Pdf417CompactionMode
        Public Property Pdf417ErrorLevel As Pdf417ErrorLevel
        Public Property Pdf417Truncate As Boolean
        Public Property PlanetShortBarHeight As Single
        Public Property PostnetShortBarHeight As Single
        Public Property PrinterName As String
        Public Property QREncodeMode As QREncodeMode
        Public Property QRErrorLevel As QRErrorLevel
        Public Property Resolution As Resolution
        Public Property RotationAngleF As Single
        Public Property SupplementData As String
        Public Property SupplementSpace As Single
        Public Property TextRenderingHint As System.Drawing.Text.TextRenderingHint
        Public Property WideNarrowRatio As Single
        Public Property xDimension As Single
        Public Property yDimension As Single
    End Class

End Namespace
