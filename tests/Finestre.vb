Imports System.Reflection

' Acts on the windows a job opens while a test runs, from a timer of the test's own thread (a
' modal window keeps the thread's message loop turning): each message box's text is kept in
' Testi and its button named next in the queue (else "OK") is pressed; a form of a type given
' to Su gets its action once, when it is shown.
Public Class Finestre
    Implements IDisposable

    Public ReadOnly Testi As New List(Of String)
    Private ReadOnly risposte As New Queue(Of String)
    Private ReadOnly azioni As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly viste As New HashSet(Of Form)
    Private errore As Exception
    Private WithEvents orologio As New Timer With {.Interval = 100}

    Public Sub New(ParamArray risposte() As String)
        For Each r In risposte
            Me.risposte.Enqueue(r)
        Next
        orologio.Start()
    End Sub

    Public Sub Su(Of T As Form)(azione As Action(Of T))
        azioni.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) azione(CType(f, T))))
    End Sub

    Private Sub Passa(sender As Object, e As EventArgs) Handles orologio.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse viste.Contains(f) Then Continue For
            Dim testo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If testo IsNot Nothing Then
                viste.Add(f)
                Testi.Add(CStr(testo.GetValue(f)))
                Dim nome = If(risposte.Count > 0, risposte.Dequeue(), "OK")
                f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = nome).PerformClick()
                Exit For
            End If
            Dim i = azioni.FindIndex(Function(a) a.Key Is f.GetType())
            If i >= 0 Then
                viste.Add(f)
                Dim azione = azioni(i).Value
                azioni.RemoveAt(i)
                ' Run after this tick, so that the timer goes on ticking in the loops it opens.
                f.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        azione(f)
                                                    Catch ex As Exception
                                                        If errore Is Nothing Then errore = ex
                                                        f.Close()
                                                    End Try
                                                End Sub))
                Exit For
            End If
        Next
    End Sub

    ' Opens the main window, as after the login, and runs an action on it (such as pressing one of
    ' its entries); then closes it.
    Public Sub DallaPrincipale(azione As Action(Of Form))
        Su(Of frmPrincipale)(Sub(p)
                                 azione(p)
                                 p.Close()
                             End Sub)
        Using principale As New frmPrincipale()
            principale.ShowDialog()
        End Using
    End Sub

    ' A failed action closed its form; its exception fails the test here.
    Public Sub Dispose() Implements IDisposable.Dispose
        orologio.Dispose()
        If errore IsNot Nothing Then Throw New Exception(errore.Message, errore)
    End Sub
End Class
