' Opens one OLE DB connection to SQL Server, using a Base64 connection string read from
' application settings and prefixed with the SQLOLEDB provider. Connect reports failure through
' ErrConnect and a message box instead of throwing, so callers check ErrConnect before using
' DBConnect. DBConnClose closes and clears the connection.
Imports System.Data.OleDb
Imports System.Text
<Global.System.Runtime.InteropServices.ProgId("ConnectDB_NET.ConnectDB")> Public Class ConnectDB

    Private cn As OleDbConnection
    Private ServerAddr As String
    Private DBUid As String
    Private DBPwd As String
    Private DBNam As String
    Private ConntStr As String
    Public ErrConnect As Boolean


    Public Sub Connect()
        ' Any failure below, from a missing setting to bad Base64 or a failed Open, jumps to heb,
        ' sets ErrConnect and shows the error number and description.
        On Error GoTo heb
        Dim strCon As String
        Dim encoded As String
        encoded = System.Configuration.ConfigurationManager.AppSettings("eCar2011.My.MySettings.eCar2011ConnectionString").ToString()
        strCon = String.Concat("Provider=SQLOLEDB;", DecodeBase64(Encoding.UTF8, encoded))
        If Len(strCon) > 0 Then
            cn = New OleDbConnection
            cn.ConnectionString = strCon
            cn.Open()
            ErrConnect = False
        Else
            MsgBox("Please set the connection parameters")
            ErrConnect = True
        End If
        Exit Sub
heb:
        ErrConnect = True
        MsgBox("An error occurred connecting to the remote database" & Chr(13) & "The error code： " & Err.Number & Chr(13) & "The type of error： " & Err.Description)
    End Sub
    Private Function DecodeBase64(ByVal encode As Encoding, ByVal result As String) As String
        Dim decode As String = ""
        ' Invalid Base64 throws here, outside the Try, so the error reaches the handler in
        ' Connect; only a failed text decode falls back to returning the raw input.
        Dim bytes As Byte() = Convert.FromBase64String(result)
        Try
            decode = encode.GetString(bytes)
        Catch ex As Exception
            decode = result
        End Try
        Return decode
    End Function

    Public Property DBConnect() As OleDbConnection
        Get
            Return cn
        End Get
        Set(ByVal Value As OleDbConnection)
            cn = Value
        End Set
    End Property

    Private Sub Class_Initialize_Renamed()
        ErrConnect = True
    End Sub
    Public Sub New()
        MyBase.New()
        ' ErrConnect starts True, so a new instance reads as not connected until Connect succeeds.
        Class_Initialize_Renamed()
    End Sub


    Private Sub Class_Terminate_Renamed()
        On Error Resume Next
        cn.Close()
        cn = Nothing
    End Sub

    Public Sub DBConnClose()
        ' Errors are ignored, so closing while cn is Nothing raises nothing; ErrConnect keeps its
        ' last value.
        On Error Resume Next
        cn.Close()
        cn = Nothing
    End Sub
End Class
