Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Color
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO
Imports System.Xml
Imports System.Text
Imports System.Net

''' <summary>
''' As a Module, every member here is shared program-wide, so any form can read or overwrite these
''' fields without creating an instance, and the values last as long as the process.
''' </summary>
Module MatrixModule1

#Region "VARIABLES"
    'for flash
    Public Structure SIZE1
        ''' <summary>
        ''' Width and height are pointer-sized, so the structure's layout changes between 32-bit and
        ''' 64-bit processes.
        ''' </summary>
        Public cx As IntPtr
        Public cy As IntPtr
    End Structure

    Public lock As Boolean = True
    Public hImage As IntPtr = Nothing
    Public rc As SIZE1
    Public captureImage As Image

    ''' <summary>
    ''' Built once when the module is first initialized, from the folder the executable runs in, so
    ''' the database must sit under its db subfolder.
    ''' </summary>
    Public myMatrixConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;" + _
                                        "Data Source=" + My.Application.Info.DirectoryPath + "\db\matrixPlusDotNetDB.mdb" + _
                                        ";Jet OLEDB:Database Password=<database-password>"

    Public oledbstr As String
    ''' <summary>
    ''' The connection object is created here but not opened; callers open and close it around their
    ''' own queries.
    ''' </summary>
    Public oledbConn As New OleDbConnection(myMatrixConnection)

    Public principleLocation As Point
    Public principleName As String
    Public principleFile As String
    Public principleHelp As String
    Public principleIDhelp As String
    Public listTitle As String
    Public templist As ListBox.ObjectCollection ' Store list of weight principle selection sorted

    Public selectedtempList As New ArrayList 'Copy the templist from Stage VIII to here for future research purposing

    Public mainsize As Size

    Public oBackground As Bitmap
    Public LoadCheck As Boolean = False

    'variable for encryption
    Public EncryptMsg, DecryptMsg, DecryptMsg1 As String
    Public HddNo As String
    Public MacAdd As String
    Public ProcNo As String
    Public PCName As String
    Public IPAdd As String

    Public CombineText As String
    Public cipherText As String
    Public CheckActivate As Boolean = False

    ' Encryption variable 
    Public passPhrase As String = "<pass-phrase>"
    ''' <summary>
    ''' These values and passPhrase are passed unchanged to both Encrypt and Decrypt, which derive
    ''' the key from them, so changing any one of them makes previously produced cipher text fail to
    ''' decrypt.
    ''' </summary>
    Public saltValue As String = "<salt-value>"
    Public hashAlgorithm As String = "SHA1"
    Public passwordIterations As Integer = 2
    Public initVector As String = "<init-vector-16>"
    ''' <summary>
    ''' Measured in bits: Encrypt divides by 8, so 128 yields a 16-byte key, a length that TripleDES
    ''' accepts.
    ''' </summary>
    Public keySize As Integer = 128

    'settings file variable 
    Public settingsFile As String = My.Application.Info.DirectoryPath + "\resource\settings.mts"

    Public language As String
    ''' <summary>
    ''' Evaluated once, when the module is first initialized, so later assignments to language do
    ''' not change this value.
    ''' </summary>
    Public parameterLanguage As String = "parameterDesc" + language
    Public tableName As String

    'Row data
    Public contradiction As New ArrayList
    Public Weight_Factor_Stopping As New ArrayList
    Public Weight_Factor_Improving As New ArrayList
    Public weight_value_improving As New ArrayList
    Public weight_value_stopping As New ArrayList

    'Column data
    Public principleArray As New ArrayList
    Public scoreArray As New ArrayList
    Public rankArray As New ArrayList
    Public weightArray As New ArrayList

    Public _principleArray As New ArrayList
    Public _rankArray As New ArrayList
    Public _weightArray As New ArrayList
    Public _scoreArray As New ArrayList

    Public _contradiction As New ArrayList

    Public _Weight_Factor_Stopping As New ArrayList
    Public _Weight_Factor_Improving As New ArrayList
    Public _weight_value_improving As New ArrayList
    Public _weight_value_stopping As New ArrayList

#End Region

#Region "Module Function"
    ''' <summary>
    ''' Load in GetSetting and SaveSetting throws when the file is missing, so this must run before
    ''' them; an existing file is left untouched, even if it lacks the expected elements.
    ''' </summary>
    Public Sub setupSettingsFile()
        ' Creates the settings file with its default settings if it does not exist

        If Not File.Exists(settingsFile) Then
            ' FileMode.Create creates or truncates the file, but the resource folder must already
            ' exist, otherwise File.Open throws DirectoryNotFoundException.
            Dim writer As StreamWriter = New StreamWriter(File.Open(settingsFile, FileMode.Create))

            writer.WriteLine("<?xml version=""1.0"" encoding=""utf-8""?>")
            writer.WriteLine("<configuration>")
            writer.WriteLine("  <appSettings>")

            writer.WriteLine("    <!--   Matrix Language Setting -->")

            'currently set Parameter language here

            setLanguage(writer)

            ' The closing tags are written after setLanguage so that its add elements land inside
            ' appSettings, where the XPath queries below look for them.
            writer.WriteLine("  </appSettings>")
            writer.WriteLine("</configuration>")

            ' Closing flushes the writer's buffer; without it the file could be left empty or cut
            ' short.
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes two add entries, language with no value and languageAlwaysShow set to true; the
    ''' writer must already be positioned inside the appSettings element.
    ''' </summary>
    Public Sub setLanguage(ByVal fn As StreamWriter)
        fn.WriteLine("    <add key=""language"" value=""""/>")
        fn.WriteLine("    <add key=""languageAlwaysShow"" value=""true""/>")
    End Sub

    ''' <summary>
    ''' Reloads and reparses the file on every call, so it sees what SaveSetting wrote; after
    ''' setupSettingsFile, the key languageAlwaysShow returns "true" and an unknown key returns
    ''' Nothing.
    ''' </summary>
    Public Function GetSetting(ByVal key As String) As String
        ' Gets a value from the settings file based on a key

        Dim vSingleNode As XmlNode

        Dim xmlDoc As XmlDocument = New XmlDocument()
        ' With no resolver, Load fetches no external DTDs or entities that the file refers to.
        xmlDoc.XmlResolver = Nothing

        xmlDoc.Load(settingsFile)
        ' The key is placed inside a double-quoted XPath literal, so it must not contain a double
        ' quote, which would end the literal early and make SelectSingleNode throw.
        vSingleNode = xmlDoc.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + key + """]")

        If vSingleNode IsNot Nothing Then
            ' If the matching element has no value attribute, GetNamedItem returns Nothing and
            ' this line throws NullReferenceException.
            Return vSingleNode.Attributes.GetNamedItem("value").Value
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Loads the whole document, updates the first add element with the key or inserts a new one,
    ''' then writes the whole document back.
    ''' </summary>
    Public Sub SaveSetting(ByVal key As String, ByVal value As String)
        ' Save a setting into the configuration File

        Dim xmlDoc As XmlDocument = New XmlDocument()
        xmlDoc.XmlResolver = Nothing
        xmlDoc.Load(settingsFile)

        Dim singleNode As XmlElement
        singleNode = CType(xmlDoc.DocumentElement.SelectSingleNode("/configuration/appSettings/add[@key=""" + key + """]"), XmlElement)

        If singleNode IsNot Nothing Then
            ' Only the value attribute changes; the element's position and any other attributes
            ' stay as they were.
            singleNode.Attributes.GetNamedItem("value").Value = value
        Else
            singleNode = xmlDoc.CreateElement("add")
            singleNode.SetAttribute("key", key)
            singleNode.SetAttribute("value", value)

            Dim vRoot As XmlNode = xmlDoc.DocumentElement.SelectSingleNode("/configuration/appSettings")

            If vRoot IsNot Nothing Then
                vRoot.AppendChild(singleNode)
            Else
                ' If the root element is not configuration, the lookup returns Nothing and
                ' AppendChild throws; that error is rethrown with its original as the inner
                ' exception.
                Try
                    vRoot = xmlDoc.DocumentElement.SelectSingleNode("/configuration")
                    vRoot.AppendChild(xmlDoc.CreateElement("appSettings"))

                    vRoot = xmlDoc.DocumentElement.SelectSingleNode("/configuration/appSettings")
                    vRoot.AppendChild(singleNode)
                Catch ex As Exception
                    Throw New Exception("Could not set value", ex)
                End Try
            End If
        End If

        ' Saving rewrites the entire file, keeping every other setting as it was loaded.
        xmlDoc.Save(settingsFile)
    End Sub

    ''' <summary>
    ''' Reads the serial number of volume C: through WMI and stores its encrypted form in
    ''' EncryptMsg.
    ''' </summary>
    Public Sub getSerialKey()
        Dim oDisk As System.Management.ManagementObject
        Try
            ' The path selects the single Win32_LogicalDisk instance whose DeviceID is C:, and Get
            ' loads its properties.
            oDisk = New System.Management.ManagementObject("win32_logicaldisk.deviceid=""C:""")
            oDisk.Get()
            HddNo = oDisk("VolumeSerialNumber").ToString()
        Catch ex As Exception
            MsgBox("No Hard Drive found in dicrectory", MsgBoxStyle.Information, "Matrix+")
        End Try
        ' Runs even after a failed lookup; if HddNo is still Nothing, Encrypt fails, shows its own
        ' message and returns Nothing into EncryptMsg.
        EncryptMsg = MatrixModule1.RijndaelSimple.Encrypt(HddNo, passPhrase, saltValue, hashAlgorithm, passwordIterations, initVector, keySize)
    End Sub

    ''' <summary>
    ''' Fills MacAdd from the network adapter configurations, using WMI.
    ''' </summary>
    Public Sub getMACAdd()
        Try

            Dim objMC As System.Management.ManagementClass
            Dim objMO As System.Management.ManagementObject
            Dim objMOC As System.Management.ManagementObjectCollection
            objMC = New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
            objMOC = objMC.GetInstances()
            For Each objMO In objMOC
                ' Each IP-enabled adapter overwrites MacAdd, so the last one enumerated wins; if
                ' none is enabled, MacAdd keeps its earlier value.
                If objMO("IPEnabled") = True Then
                    MacAdd = objMO("MacAddress").ToString()
                End If
            Next
        Catch theException As Exception
            MsgBox(theException.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    'Function to retrieve CPU Number
    Public Sub getProcessorNo()
        Try

            Dim oMClass As System.Management.ManagementClass = New System.Management.ManagementClass("Win32_Processor")
            Dim moc As System.Management.ManagementObjectCollection = oMClass.GetInstances()
            Dim mo As System.Management.ManagementObject
            For Each mo In moc
                ' Each processor instance overwrites ProcNo, so after the loop it holds the
                ' ProcessorId of the last instance enumerated.
                ProcNo = mo.Properties("ProcessorId").Value
            Next
        Catch theException As Exception
            MsgBox(theException.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub
    'Function to retrieve the IP Address
    Public Sub getIPAddressPC()
        Try

            ' Resolves the local host name to its host entry, which gives both the name and the
            ' address list.
            Dim PCIPAdd As IPHostEntry = Dns.GetHostByName(Dns.GetHostName())
            PCName = PCIPAdd.HostName
            ' Takes the first resolved address, which may be IPv4 or IPv6 depending on resolver
            ' order; an empty list makes GetValue throw, which is caught below.
            IPAdd = PCIPAdd.AddressList.GetValue(0).ToString()
        Catch theException As Exception
            MsgBox(theException.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Sub


#End Region

''' <summary>
''' Both methods derive the same key from the passphrase, salt, hash name and iteration count and
''' use TripleDES in CBC mode, so Decrypt reverses Encrypt only when every parameter matches.
''' </summary>
Public Class RijndaelSimple

    Public Shared Function Encrypt(ByVal plainText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
        Try
            Dim initVectorBytes As Byte()
            ' The IV and salt are the raw ASCII bytes of their strings.
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)

            Dim saltValueBytes As Byte()
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

            ' PasswordDeriveBytes repeatedly hashes the passphrase with the salt, and identical
            ' inputs always yield identical bytes, which is what lets Decrypt rebuild the key.
            Dim passwords As New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)
            Dim KeyBytes As Byte()
            ' In VB, / returns a Double, so 128 / 8 gives 16.0, which is converted implicitly to
            ' the Integer 16.
            KeyBytes = passwords.GetBytes(keySize / 8)

            Dim symmetricKey As New TripleDESCryptoServiceProvider
            ' With the default PKCS7 padding, output is rounded up to the next multiple of the
            ' 8-byte block; an 8-byte serial, for example, becomes 16 bytes of cipher text.
            symmetricKey.Mode = CipherMode.CBC

            Dim encryptor As ICryptoTransform
            encryptor = symmetricKey.CreateEncryptor(KeyBytes, initVectorBytes)

            Dim memoryStream As New MemoryStream
            Dim plainTextBytes As Byte()

            plainTextBytes = Encoding.UTF8.GetBytes(plainText)

            Dim cryptoStream As New CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write)

            cryptoStream.Write(plainTextBytes, 0, plainTextBytes.Length)
            ' FlushFinalBlock writes the padded last block; reading the memory stream before it
            ' would lose that block.
            cryptoStream.FlushFinalBlock()

            Dim cipherTextBytes As Byte()
            cipherTextBytes = memoryStream.ToArray()

            memoryStream.Close()
            cryptoStream.Close()

            Dim cipherText As String
            ' Base64 turns the bytes into storable text, so 16 bytes become 24 characters.
            cipherText = Convert.ToBase64String(cipherTextBytes)

            Return cipherText
        Catch ex As Exception
            ' After the message, the function ends without a Return, so the caller receives
            ' Nothing.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Matrix+")
        End Try
    End Function

    Public Shared Function Decrypt(ByVal cipherText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
        Try
            Dim initVectorBytes As Byte()
            initVectorBytes = Encoding.ASCII.GetBytes(initVector)

            Dim saltValueBytes As Byte()
            saltValueBytes = Encoding.ASCII.GetBytes(saltValue)

            Dim cipherTextBytes As Byte()

            ' Text that is not valid Base64 throws FormatException here, which reaches the catch
            ' below.
            cipherTextBytes = Convert.FromBase64String(cipherText)

            Dim passwords As New PasswordDeriveBytes(passPhrase, saltValueBytes, hashAlgorithm, passwordIterations)

            Dim KeyBytes As Byte()
            KeyBytes = passwords.GetBytes(keySize / 8)

            Dim symmetricKey As New TripleDESCryptoServiceProvider
            symmetricKey.Mode = CipherMode.CBC

            Dim decryptor As ICryptoTransform
            decryptor = symmetricKey.CreateDecryptor(KeyBytes, initVectorBytes)

            Dim memoryStream As New MemoryStream(cipherTextBytes)

            Dim cryptoStream As New CryptoStream(memoryStream, decryptor, CryptoStreamMode.Read)

            Dim plainTextBytes As Byte()
            ' ReDim takes an upper bound, so the buffer holds Length + 1 bytes; the unpadded plain
            ' text is never longer than the cipher text, so it fits.
            ReDim plainTextBytes(cipherTextBytes.Length)

            Dim decryptedByteCount As Integer
            ' The stream strips the padding, so the count covers only the real plain-text bytes.
            decryptedByteCount = cryptoStream.Read(plainTextBytes, 0, plainTextBytes.Length)

            memoryStream.Close()
            cryptoStream.Close()

            Dim plainText As String

            ' Only the counted bytes are decoded, which leaves out the unused zero bytes at the
            ' end of the buffer.
            plainText = Encoding.UTF8.GetString(plainTextBytes, 0, decryptedByteCount)

            Return plainText

        Catch ex As Exception
            ' Any failure, such as bad Base64 or a padding error from a wrong key, ends here with
            ' this message and makes the function return Nothing.
            MsgBox("Unlock code wrong,please provide a valid unlock code", MsgBoxStyle.Question, "Matrix+")
        End Try
    End Function
End Class

End Module
