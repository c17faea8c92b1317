' Stand-in for the payroll API's sign-in (AFNDotNetAPI.FE_API) and its session context. There is
' no server here: Init opens the stand-in database, the XML file named by the FE_API_DATA
' environment variable, and checks no serial number or password.
Namespace AFNDotNetAPI
    Public Enum AppMode
        amStandalone
    End Enum

    Public Class FE_API
        Implements PYDotNetAPI.IBBSessionContext

        Private Data As DataSet

        ''' <summary>
        ''' True when the FE_API_DATA file loads; False when the variable is unset or the file is
        ''' missing or unreadable.
        ''' </summary>
        Public Function Init(ByVal sSerialNumber As String, ByVal sUser As String, ByVal sPassword As String,
                             ByVal lOrganization As Integer, ByVal sDatabase As String, ByVal eMode As AppMode) As Boolean
            Dim sPath As String = Environment.GetEnvironmentVariable("FE_API_DATA")
            If String.IsNullOrEmpty(sPath) OrElse Not System.IO.File.Exists(sPath) Then Return False
            Try
                Data = New DataSet()
                Data.ReadXml(sPath)
                Return True
            Catch ex As Exception
                Data = Nothing
                Return False
            End Try
        End Function

        Public ReadOnly Property SessionContext As PYDotNetAPI.IBBSessionContext
            Get
                Return Me
            End Get
        End Property

        Public Function Table(ByVal sName As String) As DataTable Implements PYDotNetAPI.IBBSessionContext.Table
            Return Data.Tables(sName)
        End Function
    End Class
End Namespace

Namespace PYDotNetAPI
    ''' <summary>
    ''' The signed-in session that every collection's Init takes: it hands out the loaded tables.
    ''' </summary>
    Public Interface IBBSessionContext
        Function Table(ByVal sName As String) As DataTable
    End Interface
End Namespace
