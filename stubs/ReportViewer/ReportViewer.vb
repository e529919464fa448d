' Stands in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), an .rdlc renderer not to be had for Mono.
' The .rdlc layouts are not drawn: the control plainly shows the report's name, the parameters it was given
' and the rows of each data source in a grid. Only the members the program's forms call are here.
Namespace Microsoft.Reporting.WinForms

    Public Class ReportParameter
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, value As String)
            Me.New(name, value, True)
        End Sub
        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Values.Add(value)
            Me.Visible = visible
        End Sub
        Public Property Name As String
        Public ReadOnly Property Values As New StringCollection
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>A parameter as the report holds it once set (a copy of the values given).</summary>
    Public Class ReportParameterInfo
        Friend Sub New(p As ReportParameter)
            Name = p.Name
            Values = p.Values.Cast(Of String).ToList().AsReadOnly()
            Visible = p.Visible
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property Values As IList(Of String)
        Public ReadOnly Property Visible As Boolean
    End Class

    Public Class ReportParameterInfoCollection
        Inherits ReadOnlyCollection(Of ReportParameterInfo)
        Friend Sub New(list As IList(Of ReportParameterInfo))
            MyBase.New(list)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As ReportParameterInfo
            Get
                Return Me.FirstOrDefault(Function(p) p.Name = name)
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        ''' <summary>A BindingSource, DataTable, DataView or list.</summary>
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
        Default Public Overloads ReadOnly Property Item(name As String) As ReportDataSource
            Get
                Return Me.FirstOrDefault(Function(d) d.Name = name)
            End Get
        End Property
    End Class

    Public Class LocalReport
        Private ReadOnly parametres As New List(Of ReportParameterInfo)
        ''' <summary>
        ''' Only stored and shown as text. The real LocalReport loads the named .rdlc resource, so a
        ''' wrong name goes unnoticed here.
        ''' </summary>
        Public Property ReportEmbeddedResource As String
        Public ReadOnly Property DataSources As New ReportDataSourceCollection

        Public Sub SetParameters(parameter As ReportParameter)
            SetParameters({parameter})
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p In parameters
                parametres.RemoveAll(Function(x) x.Name = p.Name)
                parametres.Add(New ReportParameterInfo(p))
            Next
        End Sub

        Public Function GetParameters() As ReportParameterInfoCollection
            Return New ReportParameterInfoCollection(parametres.ToList())
        End Function
    End Class

    Public Class RenderingCompleteEventArgs
        Inherits EventArgs
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly page As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.White}
        Private enAttente As Boolean

        Public ReadOnly Property LocalReport As New LocalReport
        ''' <summary>
        ''' ZoomPercent and DocumentMapWidth are only stored here, whereas the real viewer zooms the
        ''' page and sizes the document map with them.
        ''' </summary>
        Public Property ZoomPercent As Integer = 100
        Public Property DocumentMapWidth As Integer
        Public Event RenderingComplete(sender As Object, e As RenderingCompleteEventArgs)

        Public Sub New()
            Controls.Add(page)
        End Sub

        ''' <summary>Shows again what the report was given; RenderingComplete follows, as with the real viewer, once the control is up.</summary>
        Public Sub RefreshReport()
            For Each c In page.Controls.Cast(Of Control).ToList()
                c.Dispose()
            Next
            Dim y = 8
            y = Ligne("Rapport : " & LocalReport.ReportEmbeddedResource, y, True)
            For Each p In LocalReport.GetParameters()
                y = Ligne("    " & p.Name & " = " & String.Join(" ; ", p.Values), y, False)
            Next
            For Each ds In LocalReport.DataSources
                Dim liste = TryCast(ListBindingHelper.GetList(ds.Value), IList)
                Dim n = If(liste Is Nothing, 0, liste.Count)
                y = Ligne("Source « " & ds.Name & " » : " & n & " ligne(s)", y + 6, True)
                Dim grille As New DataGridView With {
                    .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                    .RowHeadersVisible = False, .Location = New Point(8, y),
                    .Width = Math.Max(200, page.ClientSize.Width - 16),
                    .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
                grille.Height = grille.ColumnHeadersHeight + (n + 1) * grille.RowTemplate.Height + 4
                grille.DataSource = ds.Value
                AddHandler grille.KeyUp, Sub(s, e) OnKeyUp(e)
                page.Controls.Add(grille)
                y += grille.Height + 4
            Next
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf FinRendu)) Else enAttente = True
        End Sub

        Private Function Ligne(texte As String, y As Integer, gras As Boolean) As Integer
            Dim l As New Label With {.Text = texte, .AutoSize = True, .Location = New Point(8, y)}
            If gras Then l.Font = New Font(Font, FontStyle.Bold)
            page.Controls.Add(l)
            Return y + l.PreferredHeight + 2
        End Function

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If enAttente Then
                enAttente = False
                BeginInvoke(New MethodInvoker(AddressOf FinRendu))
            End If
        End Sub

        Private Sub FinRendu()
            RaiseEvent RenderingComplete(Me, New RenderingCompleteEventArgs())
        End Sub

        ''' <summary>No printer here: nothing is printed.</summary>
        Public Function PrintDialog() As DialogResult
            Return DialogResult.Cancel
        End Function
    End Class

End Namespace
