' Stand-in for the Aspose.BarCode setting types that the designer of frmItemsInStockAdd names;
' only the values it uses. The control keeps them and always draws Code 128.
Namespace Global.Aspose.BarCode

    ' The designer's 4 is the Code 128 that the item bar codes use.
    Public Enum Symbology : Code128 = 4 : End Enum
    Public Enum Code128CodeSet : C : End Enum
    Public Enum CodeLocation : Above : End Enum
    Public Enum AustraliaPostFormatControlCode : Standard : End Enum
    Public Enum BorderDashStyle : Solid : End Enum
    Public Enum CodabarSymbol : A : End Enum
    Public Enum DataMatrixEncodeMode : Auto : End Enum
    Public Enum ImageQualityMode : [Default] : End Enum
    Public Enum ITF14BorderType : Bar : End Enum
    Public Enum Pdf417CompactionMode : Auto : End Enum
    Public Enum Pdf417ErrorLevel : Level0 : End Enum
    Public Enum QREncodeMode : Auto : End Enum
    Public Enum QRErrorLevel : LevelL : End Enum
    Public Enum ResolutionMode : Customized : End Enum

    ' A line of text above or below the bars.
    Public Class Caption
        Public Sub New(ByVal text As String, ByVal visible As Boolean, ByVal alignment As StringAlignment, ByVal space As Single, ByVal color As Color, ByVal font As Font)
            Me.Text = text
        End Sub

        Public Property Text As String
    End Class

    Public Class MarginsF
        Public Sub New(ByVal left As Single, ByVal right As Single, ByVal top As Single, ByVal bottom As Single)
        End Sub
    End Class

    Public Class Resolution
        Public Sub New(ByVal horizontal As Single, ByVal vertical As Single, ByVal mode As ResolutionMode)
        End Sub
    End Class

End Namespace
