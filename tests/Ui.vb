Imports System.Globalization
Imports System.Threading
Imports Kalkulator_Wynagrodzeń_Chorobowych.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's windows on one UI thread with a message loop, as the program does, reaches them
''' through the program's own default instances (My.Forms) and closes each message box they show,
''' recording its text, so that a box left open fails a test instead of hanging the run.
''' </summary>
Public Module Ui
    Private ReadOnly gotowy As New ManualResetEvent(False)
    Private kontekst As SynchronizationContext
    Private ReadOnly komunikaty As New List(Of String)
    ' The button a Yes/No box of the running action is answered with.
    Private odpowiedźNaPytanie As DialogResult

    Private Sub Uruchom()
        Dim t As New Thread(
            Sub()
                Thread.CurrentThread.CurrentCulture = New CultureInfo("pl-PL")
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("pl-PL")
                kontekst = New WindowsFormsSynchronizationContext()
                SynchronizationContext.SetSynchronizationContext(kontekst)
                Dim zegar As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler zegar.Tick, AddressOf ZamknijKomunikaty
                zegar.Start()
                gotowy.Set()
                System.Windows.Forms.Application.Run()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        gotowy.WaitOne()
    End Sub

    Private Sub ZamknijKomunikaty(sender As Object, e As EventArgs)
        For Each okno In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            If okno.Modal AndAlso okno.GetType().Name.Contains("MessageBox") Then
                Dim pole = okno.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                komunikaty.Add(If(pole Is Nothing, okno.Text, CStr(pole.GetValue(okno))))
                okno.DialogResult = odpowiedźNaPytanie
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the action on the UI thread; returns the texts of the message boxes it showed, each
    ''' answered with <paramref name="odpowiedź"/> (a Yes/No question) or closed.
    ''' </summary>
    Public Function Wykonaj(akcja As Action, Optional odpowiedź As DialogResult = DialogResult.Yes) As List(Of String)
        Dim koniec As New ManualResetEvent(False)
        Dim błąd As Exception = Nothing
        Dim wynik As List(Of String) = Nothing
        If kontekst Is Nothing Then Uruchom()
        odpowiedźNaPytanie = odpowiedź
        kontekst.Post(
            Sub()
                komunikaty.Clear()
                Try
                    akcja()
                Catch ex As Exception
                    błąd = ex
                End Try
                wynik = komunikaty.ToList()
                koniec.Set()
            End Sub, Nothing)
        If Not koniec.WaitOne(60000) Then Throw New TimeoutException("The UI thread is blocked (a window left open?)")
        If błąd IsNot Nothing Then Throw New Exception("Thrown on the UI thread: " & błąd.ToString(), błąd)
        Return wynik
    End Function

    ''' <summary>Runs the action on the UI thread and fails if it showed a message box.</summary>
    Public Sub BezKomunikatów(akcja As Action)
        Dim pokazane = Wykonaj(akcja)
        Assert.True(pokazane.Count = 0, "Unexpected message: " & String.Join(" | ", pokazane))
    End Sub

    ''' <summary>Raises a control's protected On... event (OnClick, OnLeave, ...) as the user's action does.</summary>
    Public Sub Podnieś(zdarzenie As String, c As Control)
        c.GetType().GetMethod(zdarzenie, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs <paramref name="otwórz"/>, which shows a modal window (ShowDialog), and once that window
    ''' is up acts in it by <paramref name="wOknie"/> as the user does.
    ''' </summary>
    Public Sub WOknie(Of T As Form)(okno As Func(Of T), wOknie As Action(Of T), otwórz As Action)
        Dim błąd As Exception = Nothing
        Dim zegar As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler zegar.Tick,
            Sub()
                Dim f = okno()
                If Not f.Visible Then Return
                zegar.Stop()
                Try
                    wOknie(f)
                Catch ex As Exception
                    błąd = ex
                    f.Close()
                End Try
            End Sub
        zegar.Start()
        otwórz()
        zegar.Dispose()
        If błąd IsNot Nothing Then Throw New Exception("In the modal window: " & błąd.Message, błąd)
    End Sub

    ''' <summary>The program's default instances of its windows (My.Forms), as its code reaches them.</summary>
    Friend ReadOnly Property Okna As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>Disposes every default instance and the shared flags: the next use starts as a new run.</summary>
    Public Sub Nowe()
        Wykonaj(
            Sub()
                For Each p In GetType(MyProject.MyForms).GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType))
                    p.SetValue(Okna, Nothing)
                Next
                Deklaracje.intFlagaDruga = 0 : Deklaracje.intEtatUp = 0 : Deklaracje.intEtatDown = 0 : Deklaracje.intPomocniczaOkno = 0
                ' The old windows' fonts are finalized now, while no window draws: with the finalizer
                ' thread deleting fonts while this thread draws, libgdiplus corrupted its heap and Mono aborted.
                GC.Collect()
                GC.WaitForPendingFinalizers()
            End Sub)
    End Sub
End Module

''' <summary>Each test starts with the program's windows as a new run has them.</summary>
Public MustInherit Class TestOkien
    Protected Sub New()
        Ui.Nowe()
    End Sub
End Class
