Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh data folder made from db/, each test run on a thread of its own (so the
''' program's default form instances are new), and a driver that answers the program's modal
''' dialogs and message boxes.
''' </summary>
Public Module Outils

    Public Function Racine() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, "db", "Dossier.sql"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    Private Sub Sqlite(base As String, sql As String)
        Dim p As New Process()
        p.StartInfo = New ProcessStartInfo("sqlite3", """" & base & """") With {.UseShellExecute = False, .RedirectStandardInput = True}
        p.Start()
        p.StandardInput.Write(sql)
        p.StandardInput.Close()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception("sqlite3 " & base)
    End Sub

    Private ReadOnly Dossier As String = Path.Combine(Path.GetTempPath(), "ixrora-" & Process.GetCurrentProcess().Id)

    ''' <summary>
    ''' Makes the data folder of the test run anew from db/ and makes it the current directory. The
    ''' folder stays the same, so a main window already open keeps working on the fresh databases.
    ''' </summary>
    Public Function NouvellesDonnees() As String
        Directory.CreateDirectory(Dossier)
        For Each f In Directory.GetFiles(Dossier, "*.mdb")
            File.Delete(f)
        Next
        Dim db As String = Path.Combine(Racine(), "db")
        Dim sql As String = File.ReadAllText(Path.Combine(db, "Renvora2017.sql"))
        For Each f In Directory.GetFiles(db, "*.sql").OrderBy(Function(x) x)
            If Not f.EndsWith("Renvora2017.sql") AndAlso Not f.EndsWith("Dossier.sql") Then sql &= vbLf & File.ReadAllText(f)
        Next
        Sqlite(Path.Combine(Dossier, "Renvora2017.mdb"), sql)
        Sqlite(Path.Combine(Dossier, "Dossier.mdb"), File.ReadAllText(Path.Combine(db, "Dossier.sql")).Replace("@CHEMIN@", Path.Combine(Dossier, "Renvora2017.mdb")))
        Directory.SetCurrentDirectory(Dossier)
        Return Dossier
    End Function

    Private ReadOnly Sessions As New Dictionary(Of String, Concurrent.BlockingCollection(Of Action))

    Private Function NouveauFil(corps As ThreadStart) As Thread
        Dim t As New Thread(corps) With {.IsBackground = True}
        t.CurrentCulture = New Globalization.CultureInfo("fr-FR")
        t.CurrentUICulture = t.CurrentCulture
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs a test body on the session thread of its test file, as a user goes from job to job:
    ''' the main window, once logged in, stays open for the file's tests (every login counts
    ''' against the trial); after the body the other forms are closed and their default instances
    ''' dropped.
    ''' </summary>
    Public Sub SurUnFil(corps As Action, <Runtime.CompilerServices.CallerFilePath> Optional fichier As String = "")
        If Not Sessions.ContainsKey(fichier) Then
            Dim attente As New Concurrent.BlockingCollection(Of Action)
            Sessions(fichier) = attente
            NouveauFil(Sub()
                           For Each travail In attente.GetConsumingEnumerable()
                               travail()
                           Next
                       End Sub)
        End If
        Dim Travaux = Sessions(fichier)
        Dim erreur As Exception = Nothing
        Using fini As New ManualResetEventSlim()
            Travaux.Add(Sub()
                            Try
                                corps()
                            Catch ex As Exception
                                erreur = ex
                            Finally
                                Ranger()
                                fini.Set()
                            End Try
                        End Sub)
            fini.Wait()
        End Using
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    Private Sub Ranger()
        Dim formes = IxroRa.My.MyProject.Forms
        For Each p In formes.GetType().GetProperties()
            Dim champ = formes.GetType().GetField("m_" & p.Name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If champ Is Nothing OrElse champ.GetValue(formes) Is Nothing Then Continue For
            If p.Name = "Demmarage_Form" OrElse p.Name = "connection_form" OrElse p.Name = "Mot_Passe_Form" Then Continue For
            p.SetValue(formes, Nothing, Nothing)
        Next
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name <> "Demmarage_Form").ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>Runs a test body on a new thread of its own: new default form instances, its own login.</summary>
    Public Sub SurUnFilNeuf(corps As Action)
        Dim erreur As Exception = Nothing
        NouveauFil(Sub()
                       Try
                           corps()
                       Catch ex As Exception
                           erreur = ex
                       Finally
                           For Each f In Application.OpenForms.Cast(Of Form).ToList()
                               f.Dispose()
                           Next
                       End Try
                   End Sub).Join()
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
    End Sub

    ''' <summary>Executes SQL on the company database of the current data folder.</summary>
    Public Function Requete(sql As String) As Object
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(Directory.GetCurrentDirectory(), "Renvora2017.mdb"))
            c.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Lets the program handle its pending events for a while, as a waiting user.</summary>
    Public Sub Pomper(Optional ms As Integer = 300)
        Dim t = DateTime.Now
        Do While (DateTime.Now - t).TotalMilliseconds < ms
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>As a user typing then leaving the field: the value, then its bindings write it.</summary>
    Public Sub Saisir(c As Control, prop As String, valeur As Object)
        CallByName(c, prop, CallType.Let, valeur)
        For Each b As Binding In c.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Runs a form's event handler, for controls a user clicks but PerformClick cannot reach.</summary>
    Public Sub Clic(f As Object, nom As String)
        f.GetType().GetMethod(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, New Object() {f, EventArgs.Empty})
    End Sub

    ''' <summary>Opens the new-document tab of a form and starts a new document, as a user does.</summary>
    Public Sub Nouveau(onglets As TabControl, bouton As Button)
        onglets.SelectedIndex = 1
        Application.DoEvents()
        bouton.PerformClick()
    End Sub

    ''' <summary>As a user editing a cell of the current line of a grid, then leaving it.</summary>
    Public Sub Taper(g As DataGridView, colonne As String, valeur As String)
        g.CurrentCell = g.CurrentRow.Cells(g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = colonne).Index)
        g.BeginEdit(True)
        g.EditingControl.Text = valeur
        g.EndEdit()
        Pomper()
    End Sub

End Module

''' <summary>
''' Answers modal forms and message boxes while the program waits on them: an action registered
''' for a form type runs once each time a form of that type is shown; each message box is closed with Reponse and
''' its text kept in Messages.
''' </summary>
Public Class Pilote
    Implements IDisposable

    Private WithEvents Minuterie As New System.Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly actions As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly vus As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public Reponse As DialogResult = DialogResult.OK

    Public Sub New()
        Minuterie.Start()
    End Sub

    Public Sub Quand(Of T As Form)(action As Action(Of T))
        actions(GetType(T)) = Sub(f) action(CType(f, T))
    End Sub

    Public Sub Quand(t As Type, action As Action(Of Form))
        actions(t) = action
    End Sub

    Private Sub Minuterie_Tick(sender As Object, e As EventArgs) Handles Minuterie.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Dim champ = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(If(champ IsNot Nothing, CStr(champ.GetValue(f)), f.Text))
                f.DialogResult = Reponse
            ElseIf f.Visible AndAlso actions.ContainsKey(f.GetType()) AndAlso vus.Add(f) Then
                Dim a = actions(f.GetType())
                Dim vu = f
                AddHandler f.VisibleChanged, Sub() If Not vu.Visible Then vus.Remove(vu)
                f.BeginInvoke(Sub() a(f))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Minuterie.Dispose()
    End Sub
End Class
