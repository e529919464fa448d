<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Demmarage_Form
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form

    ''' <summary>
    ''' Unassigned Date fields hold Date.MinValue. Any comparison against the current date made
    ''' before these are set treats them as lying far in the past.
    ''' </summary>
    Public dj As Date, date_alerte As Date
    Public doss As String

End Class
