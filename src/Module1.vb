Imports System.Configuration
Imports System.Text
Imports System.Data.OleDb

Module Module1

    ''' <summary>
    ''' Read once, when the module is first used. A missing app setting makes ToString throw, so the
    ''' module fails to initialise.
    ''' </summary>
    Public tempConntStr As String = ConfigurationManager.AppSettings("eCar2011.My.MySettings.eCar2011ConnectionString").ToString
    Public myConnection As String = "Provider=SQLOLEDB;" & DecodeBase64(Encoding.UTF8, tempConntStr)
    Public myConnection1 As String = "Provider=SQLOLEDB;" & DecodeBase64(Encoding.UTF8, tempConntStr)
    Public m_Power As New mPower

    ''' <summary>
    ''' Returns the decoded text, or the input unchanged if GetString fails. Malformed Base64 throws
    ''' from FromBase64String, which is outside the Try.
    ''' </summary>
    Private Function DecodeBase64(ByVal encode As System.Text.Encoding, ByVal result As String) As String

        Dim decode As String = ""
        Dim bytes As Byte() = Convert.FromBase64String(result)
        Try
            decode = encode.GetString(bytes)
        Catch ex As Exception
            decode = result
        End Try
        Return decode
    End Function
End Module
