Imports System.Threading

''' <summary>
''' Runs the real program as its start does (My.MyApplication on a UI thread of its own) and lets
''' a test act on its forms on that thread, answering the message boxes and input boxes that the
''' program shows, as a user would.
''' </summary>
Public Class Programme
    ''' <summary>Answers to the next dialogs, in order: a button text ("Yes", "No", "OK") or, for an input box, the text typed.</summary>
    Public Shared ReadOnly Reponses As New Queue(Of String)
    ''' <summary>Texts of the dialogs shown, in order.</summary>
    Public Shared ReadOnly Messages As New List(Of String)
    Private Shared ui As Thread

    ''' <summary>Starts the program and waits until its sales screen accepts scans.</summary>
    Public Shared Sub Demarre()
        ui = New Thread(Sub() WindowsApplication1.My.MyApplication.Main(New String() {}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        AttendQue(Function() Principal() IsNot Nothing AndAlso Sur(Function() Principal().cab.Enabled), 300)
    End Sub

    Public Shared ReadOnly Property Termine As Boolean
        Get
            Return ui Is Nothing OrElse Not ui.IsAlive
        End Get
    End Property

    Public Shared Function Principal() As WindowsApplication1.saisie
        Return Ouverte(Of WindowsApplication1.saisie)()
    End Function

    ''' <summary>The open form of that type, or Nothing.</summary>
    Public Shared Function Ouverte(Of F As Form)() As F
        For essai = 1 To 5
            Try
                Return Application.OpenForms.OfType(Of F)().FirstOrDefault()
            Catch ex As InvalidOperationException
                Thread.Sleep(50)
            End Try
        Next
        Return Nothing
    End Function

    ''' <summary>Runs f on the UI thread and returns its result.</summary>
    Public Shared Function Sur(Of T)(f As Func(Of T)) As T
        Dim cible As Form = If(CType(Principal(), Form), Application.OpenForms.Cast(Of Form)().Last(Function(x) x.IsHandleCreated))
        Return CType(cible.Invoke(f), T)
    End Function

    Public Shared Sub Sur(a As Action)
        Sur(Function()
                a()
                Return True
            End Function)
    End Sub

    ''' <summary>Starts a on the UI thread and returns at once.</summary>
    Private Shared Function Lance(a As Action) As ManualResetEvent
        Dim fini As New ManualResetEvent(False)
        Principal().BeginInvoke(New Action(Sub()
                                               Try
                                                   a()
                                               Catch ex As Exception
                                                   Messages.Add("exception : " & ex.ToString())
                                               Finally
                                                   fini.Set()
                                               End Try
                                           End Sub))
        Return fini
    End Function

    Private Shared ReadOnly Ouvertures As New Stack(Of ManualResetEvent)

    ''' <summary>Starts a, which opens a modal form of type F, and returns that form once it shows.</summary>
    Public Shared Function Ouvre(Of F As Form)(a As Action) As F
        Ouvertures.Push(Lance(a))
        Return Attend(Of F)()
    End Function

    ''' <summary>
    ''' Runs a, which closes the last modal form opened by Ouvre, and waits until the action that
    ''' opened it has ended (so that the next action does not run inside its modal loop).
    ''' </summary>
    Public Shared Sub Ferme(a As Action)
        Fait(a)
        Dim fini = Ouvertures.Pop()
        AttendQue(Function() fini.WaitOne(0), 60)
    End Sub

    ''' <summary>Runs a on the UI thread, answering dialogs meanwhile, and returns when it is done.</summary>
    Public Shared Sub Fait(a As Action, Optional secondes As Integer = 120)
        Dim fini = Lance(a)
        AttendQue(Function() fini.WaitOne(0), secondes)
    End Sub

    ''' <summary>Waits for an open form of that type, answering dialogs meanwhile.</summary>
    Public Shared Function Attend(Of F As Form)(Optional secondes As Integer = 60) As F
        AttendQue(Function() Ouverte(Of F)() IsNot Nothing AndAlso Ouverte(Of F)().Visible, secondes)
        Return Ouverte(Of F)()
    End Function

    Public Shared Sub AttendQue(condition As Func(Of Boolean), secondes As Integer)
        Dim limite = Now.AddSeconds(secondes)
        Do Until condition()
            If Now > limite Then Throw New TimeoutException("le programme ne répond pas; fenêtres : " &
                String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.GetType().Name & If(x.Visible, "", " (cachée)"))) & "; messages : " & String.Join(" | ", Messages))
            Repond()
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Answers the message box or input box open on the UI thread, if any.</summary>
    Private Shared Sub Repond()
        Dim boite As Form = Nothing
        Try
            boite = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.IsHandleCreated AndAlso
                        (x.GetType().Name = "MessageBoxForm" OrElse (x.GetType() Is GetType(Form) AndAlso x.Controls.OfType(Of TextBox)().Any())))
        Catch ex As InvalidOperationException
        End Try
        If boite Is Nothing Then Exit Sub
        boite.Invoke(New Action(Sub()
                                    If Not boite.Visible Then Exit Sub
                                    Dim saisieTexte = boite.Controls.OfType(Of TextBox)().FirstOrDefault()
                                    Dim texte As String = If(saisieTexte IsNot Nothing, boite.Controls.OfType(Of Label)().First().Text,
                                        CStr(boite.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(boite)))
                                    Messages.Add(texte)
                                    Dim reponse As String = If(Reponses.Count > 0, Reponses.Dequeue(), "OK")
                                    If saisieTexte IsNot Nothing Then
                                        saisieTexte.Text = reponse
                                        reponse = "OK"
                                    End If
                                    Dim bouton = boite.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = reponse)
                                    If bouton Is Nothing Then bouton = boite.Controls.OfType(Of Button)().First()
                                    bouton.PerformClick()
                                End Sub))
    End Sub
End Class
