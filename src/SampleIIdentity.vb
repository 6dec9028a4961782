Imports System
Imports System.Security.Principal
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Text
Public Class SampleIIdentity
    Implements IIdentity
    ' Private state contains an identifier
    Private nameValue As String
    Private authenticatedValue As Boolean
    Private roleValue As ApplicationServices.BuiltInRole

    Public ReadOnly Property AuthenticationType() As System.String Implements System.Security.Principal.IIdentity.AuthenticationType
        Get
            'Define our own type
            Return "Autentificazione personalizzata"
        End Get
    End Property
    Public ReadOnly Property IsAuthenticated() As Boolean Implements System.Security.Principal.IIdentity.IsAuthenticated
        Get
            Return authenticatedValue
        End Get
    End Property
    Public ReadOnly Property Name() As System.String Implements System.Security.Principal.IIdentity.Name
        Get
            Return nameValue
        End Get
    End Property
    Public ReadOnly Property Role() As ApplicationServices.BuiltInRole
        Get
            Return roleValue
        End Get
    End Property

#Region "Costruttore pubblico"
    Public connessione As OleDbConnection
    Dim cmdGetHash As OleDbCommand
    Dim cmdGetSalt As OleDbCommand
    Dim cmdAddUser As OleDbCommand
    Dim cmdCountUsers As OleDbCommand
    Public Sub New(ByVal name As String, ByVal password As String)
        creaCommand()
        If IsValidNameAndPassword(name, password) Then
            nameValue = name
            authenticatedValue = True
            roleValue = ApplicationServices.BuiltInRole.Administrator
        Else
            nameValue = ""
            authenticatedValue = False
            roleValue = ApplicationServices.BuiltInRole.Guest
        End If
    End Sub

    Private Function IsValidNameAndPassword(ByVal username As String, ByVal password As String) As Boolean
        Dim sTmp As String
        Dim sHashedPassword As String
        Dim sSaltedPassword As String
        Dim sSalt As String
        Dim bytSaltedPassword() As Byte
        Dim bytHash() As Byte
        Dim objSHA1 As SHA1CryptoServiceProvider

        'Get the stored hashed password
        'You would get this from your data store
        sHashedPassword = GetHashedPassword(username)

        'Now get the salt used to create the hashed password
        sSalt = GetSalt(username)

        'Next salt the given password
        'If you don’t trimpassword, you’ll have to ensure that
        'you don’t trim it elsewhere when you hash it for the first time
        sSaltedPassword = sSalt & Trim(password)

        'Convert the salted password to a byte array
        bytSaltedPassword = System.Text.Encoding.Unicode.GetBytes(sSaltedPassword)

        'Create an instance of the hashing provider
        objSHA1 = New SHA1CryptoServiceProvider

        'Calculate the hash value of the salted password
        'This is the same as hashing the password when
        'the password was first created
        bytHash = objSHA1.ComputeHash(bytSaltedPassword)

        'Convert the hash to a string for storage in the database
        sTmp = Convert.ToBase64String(bytHash)

        'Check the given password and the stored hashed password
        If sHashedPassword = sTmp Then
            Return True
        Else
            If username Is Nothing Then
                Return False
            Else
                If GetHashedPassword(username) Is Nothing Then
                    connessione.Open()
                    'Only the first login, on an empty Accesso table, adds its user
                    If CInt(cmdCountUsers.ExecuteScalar) > 0 Then
                        connessione.Close()
                        Return False
                    End If
                    cmdAddUser.Parameters("@Login").Value = Trim(username).ToLower
                    cmdAddUser.ExecuteNonQuery()
                    connessione.Close()
                    MsgBox("Ti invito a cambiare la password vuota con una più appropriata!")
                    Return True
                Else
                    If GetHashedPassword(username) = "" Then
                        'An empty hash stands for the empty password
                        Return Trim(password) = ""
                    Else
                        Return False
                    End If

                End If

            End If


            End If


    End Function
    Private Function GetHashedPassword(ByVal username As String) As String
        'Create datareader by executing the command
        connessione.Open()
        cmdGetHash.Parameters("@Login").Value = Trim(username).ToLower
        Dim hash As String
        Dim dataReader As OleDbDataReader = cmdGetHash.ExecuteReader
        'Should only get one value back – the hash for the given
        'username
        If dataReader.Read Then
            'Get the hash from the datareader
            hash = dataReader.Item("Hash").ToString
        Else
            'User not found
            hash = Nothing
        End If
        dataReader.Close()
        connessione.Close()
        Return hash
    End Function
    Private Function GetSalt(ByVal username As String) As String
        'Create datareader by executing the command

        connessione.Open()
        cmdGetSalt.Parameters("@Login").Value = Trim(username).ToLower

        Dim salt As String
        Dim dataReader As OleDbDataReader = cmdGetSalt.ExecuteReader
        'Should only get one value back – the salt for the given
        'username
        If dataReader.Read Then
            'Get the salt from the datareader
            salt = dataReader.Item("Salt").ToString
        Else
            'User not found
            salt = ""
        End If
        dataReader.Close()
        connessione.Close()
        Return salt
    End Function

    Private Sub creaCommand()
        connessione = New OleDbConnection(My.Settings.DBPreventiviPrivirioConnectionString)

        cmdGetHash = New OleDbCommand("SELECT Hash FROM Accesso " & "WHERE ( Login = ? )", connessione)
        cmdGetHash.Parameters.Add(New OleDbParameter("@Login", OleDbType.VarChar))

        cmdGetSalt = New OleDbCommand("SELECT Salt FROM Accesso " & "WHERE ( Login = ? )", connessione)
        cmdGetSalt.Parameters.Add(New OleDbParameter("@Login", OleDbType.VarChar))

        cmdAddUser = New OleDbCommand("INSERT INTO Accesso (Login,Hash) VALUES (?,'')", connessione)
        cmdAddUser.Parameters.Add(New OleDbParameter("@Login", OleDbType.VarChar))

        cmdCountUsers = New OleDbCommand("SELECT COUNT(*) FROM Accesso", connessione)


    End Sub


#End Region
End Class
