''' <summary>
''' Declares a public class with an empty body that defines no members or behavior.
''' </summary>
Public Class Detail_Bon_Form

End Class
