Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Keeps a license code and two settings, a language and a run value, in one subkey under
''' HKEY_LOCAL_MACHINE, and checks license codes. Each registry accessor opens that subkey, creates
''' it when it is missing, reads or writes one named value, and closes it again. IsValidLicense
''' takes a license through HexDecode, then Base64, then DES decryption, and accepts it when the
''' result is numeric. Encrypt and Decrypt share the module-level key and IV, and each call
''' overwrites the key.
''' </summary>
Module Talbeno
    'Déclaration des variable globales
    Private _Key() As Byte = {}
    ''' <summary>
    ''' Fixed eight-byte IV used by both encryption and decryption, so text encrypted here decrypts
    ''' only with this same IV.
    ''' </summary>
    Private _IV() As Byte = {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
    Public IsLicense As Boolean = False

    ''' <summary>
    ''' Subkey path under HKEY_LOCAL_MACHINE that every accessor below opens.
    ''' </summary>
    Private _sRegSoft As String = "SOFTWARE\\Sample Vendor\\EIR"


    Private Function EncryptText(ByVal strText As String, ByVal sKey As String) As String
        Return Encrypt(strText, sKey)
    End Function

    Private Function DecryptText(ByVal strText As String, ByVal sKey As String) As String
        Return Decrypt(strText, sKey)
    End Function

    ''' <summary>
    ''' DES key is the UTF-8 bytes of the first 8 characters of the key string. The ciphertext is
    ''' returned as Base64, and any exception turns the result into Nothing.
    ''' </summary>
    Private Function Encrypt(ByVal sTextToEncrypt As String, _
                ByVal sEncryptionKey As String) As String
        Try
            _Key = System.Text.Encoding.UTF8.GetBytes(Left(sEncryptionKey, 8))
            Dim des As New DESCryptoServiceProvider
            Dim inputByteArray() As Byte
            inputByteArray = Encoding.UTF8.GetBytes(sTextToEncrypt)
            Dim ms As New MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateEncryptor(_Key, _IV), CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()
            Encrypt = Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            Encrypt = Nothing
        End Try
    End Function

    Private Function Decrypt(ByVal sTextToDecrypt As String, _
            ByVal sDecryptionKey As String) As String
        ' This initial buffer is replaced by the Base64-decoded bytes before it is ever used.
        Dim bytTemp(sTextToDecrypt.Length) As Byte
        Try
            ' Must build the key the same way as Encrypt. Bad Base64 or wrong padding throws, and
            ' the catch then returns Nothing.
            _Key = System.Text.Encoding.UTF8.GetBytes(Left(sDecryptionKey, 8))
            Dim des As New DESCryptoServiceProvider
            bytTemp = Convert.FromBase64String(sTextToDecrypt)
            Dim ms As New MemoryStream
            Dim cs As New CryptoStream(ms, des.CreateDecryptor(_Key, _IV), CryptoStreamMode.Write)
            cs.Write(bytTemp, 0, bytTemp.Length)
            cs.FlushFinalBlock()
            Dim encoding As System.Text.Encoding = System.Text.Encoding.UTF8
            Decrypt = encoding.GetString(ms.ToArray)
        Catch ex As Exception
            Decrypt = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Reads pairs of hex digits, with dashes ignored, as character codes. For example "41-42"
    ''' becomes "4142", which becomes "AB". Empty or invalid input gives Nothing.
    ''' </summary>
    Private Function HexDecode(ByVal sString As String) As String
        Dim [sByte] As Integer
        Dim sVal As String
        HexDecode = Nothing
        Try
            If Len(sString) = 0 Then Exit Function 'empty string
            sString = Replace(sString, "-", "")

            For [sByte] = 1 To Len(sString) Step 2
                ' With an odd length the last Mid returns one digit, so "414" ends with Chr(&H4).
                sVal &= Chr(CInt("&H" & Mid(sString, [sByte], 2))) 'convert from hex
            Next

            Return sVal 'return decoded string
        Catch ex As Exception
            HexDecode = Nothing
        End Try
    End Function

    Public Function GetRegLicense() As String
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim sKey As String

        ' The key is opened writable so that a missing subkey can be created. A missing "Licence"
        ' value reads as an empty string.
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, True)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        sKey = ""
        If Not regKey Is Nothing Then
            sKey = CStr(regKey.GetValue("Licence", ""))
            If sKey Is Nothing Then sKey = ""
            regKey.Close()
        End If

        Return sKey
    End Function

    Public Sub SetRegLicense(ByVal sLicense As String)
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, True)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        If Not regKey Is Nothing Then
            regKey.SetValue("Licence", sLicense)
            regKey.Close()
        End If
    End Sub

    Public Function IsValidLicense(ByVal sLicense As String) As Boolean
        Dim sTest As String = sLicense
        IsValidLicense = False
        ' Only 24 hex digits pass. These decode to 12 characters that are then treated as Base64,
        ' and 12 characters ending in one "=" give 8 bytes, which is one DES block.
        If Not Len(sTest) = 24 Then Return False
        sTest = HexDecode(sTest)
        If sTest Is Nothing Then Return False
        sTest = DecryptText(sTest, HexDecode("LICENSE_KEY_HEX_PLACEHOLDER"))
        ' A failed decryption returns Nothing, which is not numeric, so the license is rejected.
        If IsNumeric(sTest) Then
            IsValidLicense = True
        Else
            IsValidLicense = False
        End If
    End Function

    Public Function GetRegLangue() As String
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim sKey As String

        ' Opened read-only, unlike the other accessors, so a value can be read but not written
        ' through this key.
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, False)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        sKey = ""
        If Not regKey Is Nothing Then
            sKey = CStr(regKey.GetValue("Langue", ""))
            ' A missing or empty "Langue" value falls back to "fr".
            If sKey Is Nothing Or sKey = "" Then sKey = "fr"
            regKey.Close()
        End If

        Return sKey
    End Function

    Public Sub SetRegLangue(ByVal sLangue As String)
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, True)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        If Not regKey Is Nothing Then
            regKey.SetValue("Langue", sLangue)
            regKey.Close()
        End If
    End Sub

    Public Function GetRun() As String
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim sKey As String

        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, True)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        sKey = ""
        If Not regKey Is Nothing Then
            sKey = CStr(regKey.GetValue("Run", ""))
            ' A missing "Run" value comes back as an empty string.
            If sKey Is Nothing Or sKey = "" Then sKey = ""
            regKey.Close()
        End If

        Return sKey
    End Function

    ''' <summary>
    ''' Stores the run value, creating the subkey first when it does not exist.
    ''' </summary>
    Public Sub SetRun(ByVal sValeur As String)
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(_sRegSoft, True)
        If regKey Is Nothing Then
            regKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(_sRegSoft)
        End If
        If Not regKey Is Nothing Then
            regKey.SetValue("Run", sValeur)
            regKey.Close()
        End If
    End Sub
End Module
