' Stands in for ComponentOne's C1BarCode control (C1.Win.BarCode, a commercial library that is not
' to be had here), with just the members Etat_de_Stock_Form's designer sets: it shows the code as
' plain text instead of drawing the bar code.
Namespace Global.C1.BarCode
    Public Enum CodeType
        Code_128auto
    End Enum
End Namespace

Namespace Global.C1.Win.BarCode
    Public Class C1BarCode
        Inherits System.Windows.Forms.Label

        Public Property AdditionalNumber As String
        Public Property CodeType As Global.C1.BarCode.CodeType
        Public Property TextFixedLength As Integer
        Public Property WideToNarrowRatio As Single
        Public ReadOnly Property MicroQRCodeOptions As New MicroQRCodeOptions
        Public ReadOnly Property QuietZone As New QuietZone
    End Class

    Public Class MicroQRCodeOptions
        Public Property EncodingCodePage As Integer
    End Class

    Public Class QuietZone
        Public Property Left As Double
        Public Property Top As Double
        Public Property Right As Double
        Public Property Bottom As Double
    End Class
End Namespace
