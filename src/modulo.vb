Imports MySql.Data.MySqlClient
Imports System.IO

''' <summary>
''' The program's globals and the functions its forms share. The values are set by the menu at
''' start and at login (settings, connection, operator) and read by every part.
''' </summary>
Public Module modulo

    ' Connection to the school's archive: "allowuservariables=True;server=...;database=db<serial>".
    ' The menu sets it to "NONCONNESSO" at start and "CONNESSO" marks a live session in the log.
    Public strMySqlConn As String = ""
    ' Connection to the cities database (cittaecod, province, esteri).
    Public strconncitta As String = ""
    ' Server, user and password of the archive, read from the settings.
    Public codserver As String = ""
    Public usserver As String = ""
    Public paserver As String = ""
    ' Folder of the program (posizione) and of its documents and templates (posizione2).
    Public posizione As String = ""
    Public posizione2 As String = ""
    ' Operator logged in (99999 = nobody) and his level (1 = read only, 3 = administrator).
    Public CoOper As Integer = 99999
    Public livcooper As Integer = 0
    ' Licence check result: the gated modules open only while it is True.
    Public OkNo As Boolean = False
    ' Candidate chosen by a search, handed to the form that opens next.
    Public codicecandidatoricerca As Integer = 0
    ' Form that opened the current dialog.
    Public chiamante As Form
    ' Opening of the SOAP envelope of the ministry's web services (set by the menu at load).
    Public testasoap As String = ""
    ' Credentials of the doctor on the ministry portal.
    Public userMedico As String = ""
    Public passMedico As String = ""
    ' Transport authority of the school (tipTap: "TRENTO", "BOLZANO", "SICILIA" or empty) and its code.
    Public tipTap As String = ""
    Public codTap As String = ""
    ' Access tokens of the payment (pagoToken) and documents (dcToken) services, per school, with
    ' their expiry.
    Public pagoToken(5) As String
    Public scadtoken(5) As Date
    Public dcToken(5) As String
    Public dcscadtoken(5) As Date

#Region "common functions (issue 2)"
#End Region

#Region "enrolment and candidate register (issues 3, 4)"
#End Region

#Region "licence practices (issue 5)"
#End Region

#Region "lessons, exams and courses (issue 6)"
#End Region

#Region "prints (issue 7)"
#End Region

#Region "cash desk and payments (issues 8, 9)"
#End Region

#Region "ministry web services and portal (issue 10)"
#End Region

#Region "archives, tools and app (issues 11, 12)"
#End Region

End Module
