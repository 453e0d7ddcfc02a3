Imports System.Security.Cryptography
Imports System.IO
Imports Microsoft.Win32
Imports System.Data

''' <summary>
''' Four parallel arrays, where index i in each one describes the same key row.
''' </summary>
Public Class CConfig
    Public KeyNo() As Integer
    Public KeyName() As String
    Public KeyDisplay() As String
    Public KeyVKCode() As Keys
    Sub Load(ByVal fileName As String)
        Dim xmlDS As New DataSet
        Dim xmlDV As New DataView
        Dim i As Integer

        ' The file must contain a table named Keys, and each of its rows becomes one entry; with
        ' zero rows every ReDim takes an upper bound of -1 and yields an empty array.
        xmlDS.ReadXml(fileName)
        xmlDV.Table = xmlDS.Tables("Keys")
        ReDim KeyName(xmlDV.Count - 1)
        ReDim KeyNo(xmlDV.Count - 1)
        ReDim KeyVKCode(xmlDV.Count - 1)
        ReDim KeyDisplay(xmlDV.Count - 1)
        For i = 0 To xmlDV.Count - 1
            KeyNo(i) = xmlDV(i).Row("KeyNo")
            KeyName(i) = xmlDV(i).Row("Name")
            KeyDisplay(i) = xmlDV(i).Row("Display")
            ' The VKCode column holds bare hex digits, so "&H" is prefixed before the string is
            ' converted to Keys, for example "0D" becomes &H0D, which is 13, Keys.Return.
            KeyVKCode(i) = "&H" + xmlDV(i).Row("VKCode")
        Next ' i  
    End Sub


End Class

Module Common
    Public ConfigG As New CConfig

    <STAThread()> _
    Sub main()
        ' The configuration is loaded before the form is created, so a missing or unreadable file
        ' throws here before any window appears.
        ConfigG.Load("FlexMatrixTesterConfig.xml")
        System.Windows.Forms.Application.EnableVisualStyles()
        System.Windows.Forms.Application.Run(New KeyboardTester.frmKbTest())
    End Sub

    Public UserName As String
    Public RegKey As String
    ''' <summary>
    ''' The stored name and key are read from SOFTWARE\company\product under HKLM, and the subkeys
    ''' are created if they are absent.
    ''' </summary>
    Public Function RegisterCheck() As Boolean
        Dim regMac As RegistryKey
        Dim regSFT As RegistryKey
        Dim regCom As RegistryKey
        Dim regProd As RegistryKey
        regMac = Registry.LocalMachine
        regSFT = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        regCom = regSFT.CreateSubKey(Application.CompanyName)
        regProd = regCom.CreateSubKey(Application.ProductName)
        Dim SignDate As DateTime = File.GetCreationTime(Application.ExecutablePath)

        UserName = regProd.GetValue("UserName")
        RegKey = regProd.GetValue("RegKey")
        regProd.Close()
        regCom.Close()
        regSFT.Close()
        regMac.Close()
        ' Without both stored values there is nothing to compare, so the program counts as
        ' unregistered.
        If UserName Is Nothing Then Return (False)
        If RegKey Is Nothing Then Return (False)
        RegKey = Security.Decrypt(RegKey)
        Dim RegKeyC As String = UserName.ToUpper() + Application.ProductName
        ' Rebuilds the string that RegisterValidate stores, which is the hex hash of the
        ' uppercased name plus the product name, followed by the executable's creation date.
        If CStr(Hex(RegKeyC.GetHashCode)) + SignDate.ToShortDateString() = RegKey Then
            Return (True)
        Else
            Return (False)
        End If
    End Function
    Public Function RegisterValidate(ByVal userNameI As String, ByVal key As String) As Boolean
        Dim regMac As RegistryKey
        Dim regSFT As RegistryKey
        Dim regCom As RegistryKey
        Dim regProd As RegistryKey
        ' The name is kept even when validation fails, and nothing is written to the registry
        ' unless the key matches.
        UserName = userNameI
        Dim RegKeyC As String = userNameI.ToUpper() + Application.ProductName
        If Hex(RegKeyC.GetHashCode) = key Then
            regMac = Registry.LocalMachine
            regSFT = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            regCom = regSFT.CreateSubKey(Application.CompanyName)
            regProd = regCom.CreateSubKey(Application.ProductName)
            Dim SignDate As DateTime = File.GetCreationTime(Application.ExecutablePath)
            regProd.SetValue("UserName", UserName)
            regProd.SetValue("RegKey", Security.Encrypt(key + SignDate.ToShortDateString()))

            regProd.Close()
            regCom.Close()
            regSFT.Close()
            regMac.Close()
            Return (True)
        End If
        Return (False)
    End Function
End Module
