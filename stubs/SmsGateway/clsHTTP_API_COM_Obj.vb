' Stand-in for the COM object of an HTTP SMS gateway account (HTTP_API_COM_Object.clsHTTP_API_COM_Obj).
' It is a stand-in, written from the program's callers (SMSinfo, birthday, dayappt), not from any
' gateway's API: no message leaves this computer.
' - UserName and Passwd must both be set; otherwise SendSMS and GetBalance return an error text
'   and no credit is used.
' - A send appends one line "time<TAB>number<TAB>sender<TAB>text" to outbox.txt and uses one credit.
' - GetBalance returns the credits left, as text. credits.txt holds them; it is made with 100
'   credits when first used. With no credits left a send is refused.
' - Folder: the SMSGATEWAY_DIR environment variable if set, otherwise
'   <LocalApplicationData>\smsgateway (on Mono under Linux: ~/.local/share/smsgateway).
Namespace Global.HTTP_API_COM_Object

    Public Class clsHTTP_API_COM_Obj

        Private Const StartCredits As Integer = 100

        Public Property UserName As String = ""
        Public Property Passwd As String = ""

        Public Function GetBalance() As String
            If Not LoggedIn() Then
                Return "ERROR: no login"
            End If
            Return CStr(ReadCredits())
        End Function

        Public Function SendSMS(ByVal number As String, ByVal text As String, ByVal sender As String) As String
            If Not LoggedIn() Then
                Return "ERROR: no login, SMS to " & number & " not sent"
            End If
            Dim credits As Integer = ReadCredits()
            If credits <= 0 Then
                Return "ERROR: no credits left, SMS to " & number & " not sent"
            End If
            Dim line As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & vbTab & number & vbTab & sender & vbTab & _
                Replace(Replace(text, vbCr, " "), vbLf, " ")
            System.IO.File.AppendAllText(System.IO.Path.Combine(Folder(), "outbox.txt"), line & Environment.NewLine)
            System.IO.File.WriteAllText(System.IO.Path.Combine(Folder(), "credits.txt"), CStr(credits - 1))
            Return "SMS to " & number & " sent"
        End Function

        Private Function LoggedIn() As Boolean
            Return Trim(UserName) <> "" AndAlso Trim(Passwd) <> ""
        End Function

        Private Function ReadCredits() As Integer
            Dim file As String = System.IO.Path.Combine(Folder(), "credits.txt")
            If Not System.IO.File.Exists(file) Then
                System.IO.File.WriteAllText(file, CStr(StartCredits))
            End If
            Return CInt(Trim(System.IO.File.ReadAllText(file)))
        End Function

        Private Shared Function Folder() As String
            Dim dir As String = Environment.GetEnvironmentVariable("SMSGATEWAY_DIR")
            If dir = "" Then
                dir = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "smsgateway")
            End If
            System.IO.Directory.CreateDirectory(dir)
            Return dir
        End Function

    End Class

End Namespace
