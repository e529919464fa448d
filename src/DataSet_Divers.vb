Option Explicit On  'опция, которая заставляет предопределять все переменные
Option Strict On    'опция, которая не разрешает приведение типов в общем виде

Partial Class DataSet_Divers

    Partial Public Class Liste_BLDataTable

    End Class

#Region "Mouvement"

    Partial Class MouvementsDataTable

    End Class

#End Region
End Class
