' Stand-in for the licence API (namespace Newtone.NR) that the activation tool 006_FST7NR uses
' to register and check its licence on the maker's licence server. The server cannot be had, so
' this stand-in always refuses: APIActivateStatusCheck never answers Success, and every call that
' would register or activate, online or through proxy data, returns False with an error code
' that ActivationHelper.GetAPIErrorMessage knows. It calls no network address. Only the
' certification ID, made from the serial number and this machine, is worked out for real.
Imports System.Security.Cryptography
Imports System.Text

Namespace Newtone.NR

    Public Enum APIErrorType
        Success = 0
    End Enum

    Public Enum APIStatusType
        Success = 0
        NotActivated = 1
    End Enum

    Public Class APIActivation
        Private Const ERR_NOT_REGISTERED As Integer = 150   ' このPC は認証登録されていません。
        Private Const ERR_NOT_REGISTRABLE As Integer = 110  ' 何らかの原因で登録できませんでした。
        Private Const ERR_NO_PATH As Integer = 148          ' パスが設定されていません。
        Private Const ERR_NO_PROXY_FILE As Integer = 136    ' 代理認証データファイルが存在しません。
        Private Const ERR_PROXY_DATA As Integer = 138       ' 代理認証データファイルの内容が不正です。

        Public Property APIEncryptionPassword As String = ""
        Public Property APIEncryptionSaltString As String = ""
        Public Property APIErrorStatus As Integer
        Public Property APILicenseKey As String = ""
        Public Property APIOverwriteModeOfExpirationDateUpdate As Boolean
        Public Property APIProductID As String = ""
        Public Property APIProxyDataPath As String = ""
        Public Property APIUseProxyServer As Boolean
        Public Property APIProxyServerAddress As String = ""
        Public Property APIProxyServerPort As String = ""
        Public Property APIProxyServerUserName As String = ""
        Public Property APIProxyServerPassword As String = ""
        Public Property APIReleaseKey As String = ""
        Public Property APIReleaseStatus As String = ""
        Public Property APIRentalPeriod As Integer
        Public Property APISerialNo As String = ""
        Public Property APITrialPeriod As Integer
        Public Property APIUseCpuInfo As Boolean
        Public Property APIUseMacAddress As Boolean
        Public Property APIVendorsProductStartRegistryKeyPath As String = ""
        Public Property APIWebServiceUseBasicAuthentication As Boolean
        Public Property APIWebServiceBasicAuthenticationUserName As String = ""
        Public Property APIWebServiceBasicAuthenticationPassword As String = ""
        Public Property APIWebServiceCheckPassword As String = ""
        Public Property APIWebServiceTimeout As Integer
        Public Property APIWebServiceURL As String = ""
        '-- APIGenerationOfNewCertificationID で作られた認証ID
        Public ReadOnly Property APICertificationID As String = ""

        '-- 認証状況の確認（このPCは認証登録されていない）
        Public Function APIActivateStatusCheck() As APIStatusType
            APIErrorStatus = ERR_NOT_REGISTERED
            Return APIStatusType.NotActivated
        End Function

        '-- シリアル№とこのPCの情報から新しい認証IDを作る
        Public Function APIGenerationOfNewCertificationID() As Boolean
            Dim strMachine As String = Environment.MachineName
            If APIUseCpuInfo Then
                strMachine &= "|" & Environment.ProcessorCount & "|" & Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER")
            End If
            If APIUseMacAddress Then
                For Each nic As Net.NetworkInformation.NetworkInterface In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
                    strMachine &= "|" & nic.GetPhysicalAddress().ToString()
                Next
            End If
            Dim bHash() As Byte
            Using sha As SHA256 = SHA256.Create()
                bHash = sha.ComputeHash(Encoding.UTF8.GetBytes(APIProductID & "|" & APISerialNo & "|" & strMachine))
            End Using
            Dim sb As New StringBuilder
            For i As Integer = 0 To 7
                If i > 0 AndAlso i Mod 2 = 0 Then sb.Append("-")
                sb.Append(bHash(i).ToString("X2"))
            Next
            _APICertificationID = sb.ToString()
            APIErrorStatus = APIErrorType.Success
            Return True
        End Function

        '-- 認証IDのオンライン登録（ライセンスサーバーは無いので登録できない）
        Public Function APIRegistrationOfCertificationID() As Boolean
            APIErrorStatus = ERR_NOT_REGISTRABLE
            Return False
        End Function

        '-- 代理認証データによる登録（データを確かめるサーバーが無いので登録できない）
        Public Function APIRegistrationByProxyData() As Boolean
            If Trim(APIProxyDataPath) = "" Then
                APIErrorStatus = ERR_NO_PATH
            ElseIf Not IO.File.Exists(APIProxyDataPath) Then
                APIErrorStatus = ERR_NO_PROXY_FILE
            Else
                APIErrorStatus = ERR_PROXY_DATA
            End If
            Return False
        End Function
    End Class

End Namespace
