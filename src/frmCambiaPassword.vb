''' <summary>
''' Lets a user change their password. The old login and password are checked by building a
''' SampleIPrincipal. The new password must be typed twice identically. The user's stored salt is
''' then read, and the salt plus the trimmed new password is hashed with SHA1 and Base64-encoded.
''' The new hash is written back with the same salt. avvia must run first because creaCommand builds
''' the shared connection and both commands, which each call opens and closes.
''' </summary>
Public Class frmCambiaPassword
    Public connessione As OleDb.OleDbConnection
    Dim cmdUpdateAccesso As OleDb.OleDbCommand
    Dim cmdGetSalt As OleDb.OleDbCommand

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        ' Only Identity.IsAuthenticated of this principal is consulted to accept the old password.
        Dim IP As New SampleIPrincipal(txtLogin.Text, txtOldPassword.Text)


        If Not IP.Identity.IsAuthenticated Then
            ' password non corrispondenti
            MsgBox("Login o Password sbagliata!")

            pulisciCampi()

        Else
            ' password corretta
            ' cambiala
            ' password corrispondono
            If txtNewPassword1.Text = txtNewPassword2.Text Then



                ' 1) recupera salt
                Dim salt As String = GetSalt(Trim(txtLogin.Text).ToLower)

                ' 2) genera hash
                Dim s As String ' string da criptare
                Dim s64 As String ' string criptata
                Dim ByteData() As Byte
                Dim Result() As Byte


                ' The salt is reused unchanged, so only Hash changes in the row; if no row matches
                ' the login, GetSalt returns "" and the hash covers the new password alone.
                s = salt & Trim(txtNewPassword1.Text)

                ' Unicode encoding yields UTF-16 bytes, two per character, so the 20-byte SHA1
                ' digest becomes a 28-character Base64 string.
                ByteData = System.Text.Encoding.Unicode.GetBytes(s)

                ' This is one implementation of the abstract class SHA1.
                Dim SHA = New System.Security.Cryptography.SHA1CryptoServiceProvider
                Result = SHA.ComputeHash(ByteData)

                s64 = Convert.ToBase64String(Result)


                ' 3) Modifica password in db 
                Try
                    connessione.Open()
                    cmdUpdateAccesso.Parameters("@Hash").Value = s64
                    cmdUpdateAccesso.Parameters("@Salt").Value = salt
                    cmdUpdateAccesso.Parameters("@Login").Value = Trim(txtLogin.Text).ToLower
                    cmdUpdateAccesso.ExecuteNonQuery()
                Finally
                    ' Closing in Finally frees the connection even when the update throws; the
                    ' exception still propagates, skipping the success message.
                    connessione.Close()
                End Try


                MsgBox("La password è stata modificata!")
                Close()

            Else
                MsgBox("La verifica della nuova password non corrisponde?")
                pulisciCampi()
            End If
        End If


    End Sub

    Private Sub pulisciCampi()
        txtOldPassword.Text = ""
        txtNewPassword1.Text = ""
        txtNewPassword2.Text = ""
    End Sub

    Private Function GetSalt(ByVal username As String) As String

        Dim ris As String
        Try
            connessione.Open()
            cmdGetSalt.Parameters("@Login").Value = Trim(username).ToLower
            Dim rd As OleDb.OleDbDataReader = cmdGetSalt.ExecuteReader

            If rd.Read Then
                ' Only the first matching row's salt is used.
                ris = rd("Salt").ToString
            Else
                ris = ""
            End If

            rd.Close()
        Finally
            connessione.Close()
        End Try

        Return (ris)

    End Function

    Public Sub avvia(ByVal login As String)
        pulisciCampi()
        txtLogin.Text = login
        creaCommand()
        ' ShowDialog blocks until the form closes, either after a successful change or when the
        ' user dismisses it.
        Me.ShowDialog()
    End Sub

    Private Sub creaCommand()
        connessione = New OleDb.OleDbConnection(My.Settings.DBPreventiviPrivirioConnectionString)

        cmdGetSalt = New OleDb.OleDbCommand("SELECT Salt FROM Accesso WHERE ( Login = ? )", connessione)
        ' OleDb binds parameters by position, so the order they are added must match the order of
        ' the ? placeholders.
        cmdGetSalt.Parameters.Add(New OleDb.OleDbParameter("@Login", Data.OleDb.OleDbType.VarChar))

        cmdUpdateAccesso = New OleDb.OleDbCommand("UPDATE Accesso SET Hash = ?, Salt = ? WHERE ( Login = ? )", connessione)
        cmdUpdateAccesso.Parameters.Add(New OleDb.OleDbParameter("@Hash", Data.OleDb.OleDbType.VarChar))
        cmdUpdateAccesso.Parameters.Add(New OleDb.OleDbParameter("@Salt", Data.OleDb.OleDbType.VarChar))
        cmdUpdateAccesso.Parameters.Add(New OleDb.OleDbParameter("@Login", Data.OleDb.OleDbType.VarChar))


    End Sub
End Class
