' Login at start (frmLogin), Cambia password from the main window, SampleIPrincipal's roles.
Public Class AccessoTests
    ''' <summary>
    ''' xUnit makes a new instance of this class for each test, so every test gets its own db value
    ''' from TestDb.Nuovo.
    ''' </summary>
    Private ReadOnly db As String = TestDb.Nuovo()

    ' Shows the login as the program does at start, types name and password, presses OK (and
    ' Annulla when the login stays open); returns the dialog's result.
    Private Shared Function Accedi(f As Finestre, nome As String, password As String) As DialogResult
        ' The handler is given to f before ShowDialog, because ShowDialog does not return until
        ' the form closes.
        f.Su(Of frmLogin)(Sub(frm)
                              frm.Controls("txtLogin").Text = nome
                              frm.Controls("txtPassword").Text = password
                              CType(frm.Controls("OK"), Button).PerformClick()
                              ' When the login is refused and the form stays open, pressing
                              ' Annulla closes it, so ShowDialog returns Cancel instead of
                              ' waiting.
                              If frm.DialogResult <> DialogResult.OK Then CType(frm.Controls("Cancel"), Button).PerformClick()
                          End Sub)
        Using login As New frmLogin()
            Return login.ShowDialog()
        End Using
    End Function

    Private Function Hash(login As String) As Object
        ' Rows(0) throws when no row has this login.
        Return TestDb.Sql(db, "SELECT Hash FROM Accesso WHERE Login = ?", login).Rows(0)(0)
    End Function

    <Fact>
    Public Sub UnUtenteNuovoEntraEPoiSoloConLaSuaPassword()
        Using f As New Finestre()
            Assert.Equal(DialogResult.OK, Accedi(f, "mario", "qualsiasi"))
            Assert.Equal("mario", Threading.Thread.CurrentPrincipal.Identity.Name)
            ' A name not yet known is let in, and its row is stored with an empty hash.
            Assert.Equal("", Hash("mario"))
            Assert.Contains("Ti invito a cambiare", f.Testi(0))
        End Using
        ' A password stored for mario: only that one lets him in. Another new name is refused.
        Using f As New Finestre()
            ' The old password is empty because mario's hash is still empty.
            Cambia(f, "mario", "", "segreta", "segreta")
            Assert.Equal(DialogResult.OK, Accedi(f, "mario", "segreta"))
            Assert.Equal(DialogResult.Cancel, Accedi(f, "mario", "x"))
            Assert.Equal("Login o Password sbagliata!", f.Testi.Last())
            Assert.Equal(DialogResult.Cancel, Accedi(f, "luigi", "qualsiasi"))
            Assert.Equal("Login o Password sbagliata!", f.Testi.Last())
        End Using
        ' Only mario's row exists: the refused name luigi was not added.
        Assert.Equal(1, TestDb.Sql(db, "SELECT Login FROM Accesso").Rows.Count)
    End Sub

    ' Opens Cambia password from the main window for the logged-in user, and types the fields.
    Private Shared Sub Cambia(f As Finestre, login As String, vecchia As String, nuova1 As String, nuova2 As String, Optional dopo As Action(Of Form) = Nothing)
        f.Su(Of frmCambiaPassword)(Sub(frm)
                                       Assert.Equal(login, frm.Controls("txtLogin").Text)
                                       frm.Controls("txtOldPassword").Text = vecchia
                                       frm.Controls("txtNewPassword1").Text = nuova1
                                       frm.Controls("txtNewPassword2").Text = nuova2
                                       CType(frm.Controls("OK"), Button).PerformClick()
                                       If dopo IsNot Nothing Then dopo(frm)
                                       ' After a refused change the form stays open, so it is
                                       ' closed here to let the button click below return.
                                       If frm.Visible Then frm.Close()
                                   End Sub)
        ' The handler is set first because this click opens the change form from the main window.
        f.DallaPrincipale(Sub(p) CType(p.Controls("cmdCambiaPassword"), Button).PerformClick())
    End Sub

    <Fact>
    Public Sub CambiaPasswordRifiutaLaVecchiaSbagliataELeNuoveDiverse()
        TestDb.Sql(db, "INSERT INTO Accesso (Login, Hash) VALUES ('anna', '')")
        ' After a refused change, the form must stay open with all three password fields cleared.
        Dim vuoti = Sub(frm As Form)
                        Assert.True(frm.Visible)
                        Assert.Equal("", frm.Controls("txtOldPassword").Text & frm.Controls("txtNewPassword1").Text & frm.Controls("txtNewPassword2").Text)
                    End Sub
        Using f As New Finestre()
            Assert.Equal(DialogResult.OK, Accedi(f, "anna", ""))
            Cambia(f, "anna", "", "a", "b", vuoti)
            Assert.Equal("La verifica della nuova password non corrisponde?", f.Testi.Last())
            Cambia(f, "anna", "", "uno", "uno")
            Assert.Equal("La password è stata modificata!", f.Testi.Last())
            Dim stored = Hash("anna")
            Assert.NotEqual("", stored)
            Cambia(f, "anna", "sbagliata", "due", "due", vuoti)
            Assert.Equal("Login o Password sbagliata!", f.Testi.Last())
            ' A wrong old password leaves the stored hash unchanged.
            Assert.Equal(stored, Hash("anna"))
        End Using
    End Sub

    <Fact>
    Public Sub IlRuoloSegueLAutenticazione()
        ' No password matches 'nonunhash', so "x" only reaches the Guest role.
        TestDb.Sql(db, "INSERT INTO Accesso (Login, Hash, Salt) VALUES ('luca', 'nonunhash', 's')")
        Assert.True(New SampleIPrincipal("luca", "x").IsInRole("Guest"))
        TestDb.Sql(db, "UPDATE Accesso SET Hash = ''")
        ' An empty hash lets in the empty password alone.
        Assert.True(New SampleIPrincipal("luca", "x").IsInRole("Guest"))
        ' The assertions require a single space to be accepted as the empty password, giving
        ' Administrator and not Guest.
        Dim IP As New SampleIPrincipal("luca", " ")
        Assert.True(IP.IsInRole("Administrator"))
        Assert.False(IP.IsInRole("Guest"))
    End Sub

    <Fact>
    Public Sub UnLoginConMaiuscoleVieneTrovato()
        Using f As New Finestre()
            ' Creating a new user shows exactly one message, and the login is stored lower-cased.
            Assert.True(New SampleIPrincipal("Paolo", "").Identity.IsAuthenticated)
            Assert.Single(f.Testi)
            Assert.Equal("paolo", TestDb.Sql(db, "SELECT Login FROM Accesso").Rows(0)(0))
            ' Found again by the lower-cased look-up: no second row, no second message.
            Assert.True(New SampleIPrincipal("PAOLO", "").Identity.IsAuthenticated)
            Assert.Single(f.Testi)
            Assert.Equal(1, TestDb.Sql(db, "SELECT Login FROM Accesso").Rows.Count)
        End Using
    End Sub
End Class
