Imports Microsoft.Win32
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Validates and stores a product key made of a company name, three key fields and a fourth
''' checksum field, and decides at startup whether the program runs licensed, in trial or expired.
''' Each text becomes a number by summing fixed per-character weights. The company sum plus ten
''' times each key-field sum, plus 3 for PRO or 7 for SE, forms the checksum, whose second and
''' fourth digits are replaced by letters A–J. CalcCheckSum writes that checksum into the dialog,
''' EnterProductKey verifies it, and on success SetRegistryLicenseKeys stores every part encrypted
''' under the current user's registry. CheckProductKey later decrypts those values, repeats the sum
''' and otherwise applies a 60-day trial; the string fields carry inputs between these calls, so
''' storage depends on EnterProductKey having filled them first.
''' </summary>
Module ModuleLicense

    ''' <summary>
    ''' Kept exactly as typed for storage; the Trim variant below drops every space and uppercases,
    ''' so spacing and case never change the weight sum.
    ''' </summary>
    Private strCompanyName As String
    Private strCompanyNameTrim As String
    ''' <summary>
    ''' Key fields shared by entry, storage and restoration; outer whitespace is trimmed but case is
    ''' kept, and case is removed only when summing.
    ''' </summary>
    Private strTextBoxKey1 As String
    Private strTextBoxKey2 As String
    Private strTextBoxKey3 As String
    ''' <summary>
    ''' Checksum field as typed, later rewritten in place into its all-digit form.
    ''' </summary>
    Private strTextBoxKeyD As String

    ''' <summary>
    ''' Numeric checksum after decoding, or 0 when the text can't be converted.
    ''' </summary>
    Private intTextBoxKeyD As Integer
    ''' <summary>
    ''' User count written beside the license; stays 1 when the first key field yields no number.
    ''' </summary>
    Private intUser As Integer = 1
    ''' <summary>
    ''' Set by CheckProductKey once the trial exceeds 60 days, and cleared again by a successful key
    ''' entry.
    ''' </summary>
    Public InstallTimeOut As Boolean = False
    ''' <summary>
    ''' Becomes "PRO" or "SE" after a matching key; a failed check leaves it unchanged.
    ''' </summary>
    Public LicensedVersion As String

    ''' <summary>
    ''' Encrypt and Decrypt write their results into EncryptedText and DecryptedText as well as
    ''' returning them.
    ''' </summary>
    Public TextToEncrypt As String
    Public EncryptedText As String
    Public DecryptedText As String

    ''' <summary>
    ''' Reads the dialog, recomputes the weighted sum and compares it with the checksum field; the
    ''' difference alone picks the edition (-3 for PRO, -7 for SE), and any other value is rejected
    ''' without closing the dialog.
    ''' </summary>
    Public Sub EnterProductKey()
        strCompanyName = DialogLicense.TextBoxCompany.Text.ToString
        strCompanyNameTrim = strCompanyName.Replace(" ", "").ToUpper
        strTextBoxKey1 = Trim(DialogLicense.TextBoxKey1.Text.ToString)
        strTextBoxKey2 = Trim(DialogLicense.TextBoxKey2.Text.ToString)
        strTextBoxKey3 = Trim(DialogLicense.TextBoxKey3.Text.ToString)
        strTextBoxKeyD = Trim(DialogLicense.TextBoxKey4.Text.ToString)
        Dim int1 As Integer
        Dim int2 As Integer
        Dim int3 As Integer
        Dim int4 As Integer
        int1 = CalculateIntegerValue(strCompanyNameTrim)
        int2 = CalculateIntegerValue(strTextBoxKey1.ToUpper)
        int3 = CalculateIntegerValue(strTextBoxKey2.ToUpper)
        int4 = CalculateIntegerValue(strTextBoxKey3.ToUpper)
        Dim chardif1 As Char
        Dim chardif2 As Char

        ' The checksum field needs at least four characters, otherwise Chars(3) throws and nothing
        ' in this method catches it.
        chardif1 = strTextBoxKeyD.Chars(1)
        chardif2 = strTextBoxKeyD.Chars(3)
        Dim strint1 As String
        Dim strint2 As String
        strint1 = ConvertCharDifToZahl(chardif1)
        strint2 = ConvertCharDifToZahl(chardif2)
        ' Replace swaps every occurrence of that character, not only the one at the index; for
        ' example "1B3D7" becomes "123D7" and then "12347".
        strTextBoxKeyD = strTextBoxKeyD.Replace(strTextBoxKeyD.Chars(1), strint1)
        strTextBoxKeyD = strTextBoxKeyD.Replace(strTextBoxKeyD.Chars(3), strint2)
        intTextBoxKeyD = 0
        Try
            ' Implicit String-to-Integer conversion; a leftover letter or other non-numeric text
            ' throws, leaving 0.
            intTextBoxKeyD = strTextBoxKeyD
        Catch ex As Exception
            intTextBoxKeyD = 0
        End Try

        Dim int0 As Integer
        ' Worked example: with int1 + 10×(int2 + int3 + int4) = 12340 and a checksum decoding to
        ' 12347, the difference is -7 and the SE branch runs.
        int0 = int1 + int2 * 10 + int3 * 10 + int4 * 10
        Select Case int0 - intTextBoxKeyD
            Case -3
                ' Must run after the fields above are read, because it stores the module fields
                ' rather than reading the dialog again.
                SetRegistryLicenseKeys()
                LicensedVersion = "PRO"
                FORM_MAIN.Licensed()
                Select Case My.Settings.Language
                    Case "en", "en-US"
                        MsgBox("Thank you for choosing BusinessManager Showcase!", MsgBoxStyle.Information, "BusinessManager Showcase")
                    Case "de", "de-DE"
                        MsgBox("Vielen Dank, dass Sie sich für BusinessManager Showcase entschieden haben!", MsgBoxStyle.Information, "BusinessManager Showcase")
                    Case Else
                        MsgBox("Thank you for choosing BusinessManager Showcase!", MsgBoxStyle.Information, "BusinessManager Showcase")
                End Select
                ' The showcase menu item, button and separator are shown for PRO and hidden for
                ' SE.
                FORM_MAIN.ShowcaseToolStripMenuItem.Visible = True
                FORM_MAIN.ToolStripButtonShowcase.Visible = True
                FORM_MAIN.ToolStripSeparator11.Visible = True
                InstallTimeOut = False
                FORM_MAIN.lockstatus(False)
                DialogLicense.Close()
            Case -7
                SetRegistryLicenseKeys()
                LicensedVersion = "SE"
                FORM_MAIN.Licensed()
                Select Case My.Settings.Language
                    Case "en", "en-US"
                        MsgBox("Thank you for choosing BusinessManager!", MsgBoxStyle.Information, "BusinessManager")
                    Case "de", "de-DE"
                        MsgBox("Vielen Dank, dass Sie sich für BusinessManager entschieden haben!", MsgBoxStyle.Information, "BusinessManager")
                    Case Else
                        MsgBox("Thank you for choosing BusinessManager!", MsgBoxStyle.Information, "BusinessManager")
                End Select
                FORM_MAIN.ShowcaseToolStripMenuItem.Visible = False
                FORM_MAIN.ToolStripButtonShowcase.Visible = False
                FORM_MAIN.ToolStripSeparator11.Visible = False
                InstallTimeOut = False
                FORM_MAIN.lockstatus(False)
                DialogLicense.Close()
            ' The dialog is not closed here, so the user can correct the entry.
            Case Else
                FORM_MAIN.NotLicensed()
                NoValidKeyMessage()
        End Select
    End Sub

    ''' <summary>
    ''' Encrypts each part separately; the checksum is saved in its decoded numeric form, so
    ''' CheckProductKey can convert it without the letter mapping.
    ''' </summary>
    Private Sub SetRegistryLicenseKeys()
        Dim regASDel As RegistryKey
        Dim regASCorpDel As RegistryKey
        Dim regUser As RegistryKey
        Dim regHKCU As RegistryKey
        ' Opened writable because CreateSubKey needs write access on the parent; CreateSubKey
        ' opens the subkey if it already exists.
        regHKCU = Registry.CurrentUser.OpenSubKey("Software", True)
        regASDel = regHKCU.CreateSubKey("BeltaVik\BusinessManager")
        regASCorpDel = regHKCU.CreateSubKey("Pelnorix\SecurityBM")
        ' The company name and status share one subkey and the key fields use another;
        ' CheckProductKey reads them back from these same two paths.
        regASCorpDel.SetValue("ASCorp", Encrypt(strCompanyName))
        regASDel.SetValue("Seca", Encrypt(strTextBoxKey1))
        regASDel.SetValue("Secv", Encrypt(strTextBoxKey2))
        regASDel.SetValue("Secz", Encrypt(strTextBoxKey3))
        regASDel.SetValue("Dif", Encrypt(intTextBoxKeyD.ToString))
        regASCorpDel.SetValue("Stat", Encrypt("AccountServerLicensed"))

        Try
            ' Drops the first three characters and converts the rest, so a first field of "ABC5"
            ' gives 5; if that fails (non-numeric rest or too short a field) it retries after four
            ' characters, then falls back to 1.
            intUser = strTextBoxKey1.Remove(0, 3)
        Catch ex As Exception
            Try
                intUser = strTextBoxKey1.Remove(0, 4)
            Catch ex1 As Exception
                intUser = 1
            End Try
        End Try
        regHKCU = Registry.CurrentUser.OpenSubKey("Software", True)
        regUser = regHKCU.CreateSubKey("Pelnorix\UserBM")
        ' Encrypt takes a String, so intUser is converted to its decimal text before encryption.
        regUser.SetValue("UserBM", Encrypt(intUser))

    End Sub

    ''' <summary>
    ''' Chooses the message by the language setting; unrecognized languages get the English text.
    ''' </summary>
    Public Sub NoValidKeyMessage()
        Select Case My.Settings.Language
            Case "en", "en-US"
                MsgBox("Thiy is no valid product key!", MsgBoxStyle.Exclamation, "AccountServer")
            Case "de", "de-DE"
                MsgBox("Das ist kein gültiger Lizenzschlüssel!", MsgBoxStyle.Exclamation, "AccountServer")
            Case Else
                MsgBox("Thiy is no valid product key!", MsgBoxStyle.Exclamation, "AccountServer")
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the sums from the stored encrypted values and sets licensed or trial state. Each
    ''' read has its own Try, so a missing subkey, missing value or undecryptable text just leaves
    ''' that part at 0.
    ''' </summary>
    Public Sub CheckProductKey()
        Dim regASSerial As RegistryKey
        Dim regASCorp As RegistryKey
        Dim int1 As Integer
        Dim int2 As Integer
        Dim int3 As Integer
        Dim int4 As Integer
        Dim int0 As Integer


        Dim tempName1 As Object
        Dim tempName2 As Object
        Dim tempName3 As Object
        Dim tempName4 As Object
        Dim tempName0 As Object
        ' OpenSubKey returns Nothing when the key doesn't exist; the resulting
        ' NullReferenceException inside the Try blocks below counts as a missing value.
        regASSerial = Registry.CurrentUser.OpenSubKey("Software\BeltaVik\BusinessManager", False)
        regASCorp = Registry.CurrentUser.OpenSubKey("Software\Pelnorix\SecurityBM", False)
        Try
            tempName0 = regASCorp.GetValue("ASCorp")
            ' A missing value reaches Decrypt as Nothing, which makes Convert.FromBase64String
            ' throw, so int1 stays 0.
            tempName0 = Decrypt(tempName0)
            strCompanyName = tempName0.ToString
            ' Same normalization as EnterProductKey, because the name was stored untrimmed and in
            ' its original case.
            strCompanyNameTrim = strCompanyName.Replace(" ", "").ToUpper
            int1 = CalculateIntegerValue(strCompanyNameTrim)

        Catch ex As Exception

        End Try

        Try
            tempName1 = regASSerial.GetValue("Seca")
            tempName1 = Decrypt(tempName1)
            strTextBoxKey1 = tempName1.ToString
            int2 = CalculateIntegerValue(strTextBoxKey1.ToUpper)
        Catch ex As Exception

        End Try

        Try
            tempName2 = regASSerial.GetValue("Secv")
            tempName2 = Decrypt(tempName2)
            strTextBoxKey2 = tempName2.ToString
            int3 = CalculateIntegerValue(strTextBoxKey2.ToUpper)
        Catch ex As Exception

        End Try

        Try
            tempName3 = regASSerial.GetValue("Secz")
            tempName3 = Decrypt(tempName3)
            strTextBoxKey3 = tempName3.ToString
            int4 = CalculateIntegerValue(strTextBoxKey3.ToUpper)
        Catch ex As Exception

        End Try
        Try
            tempName4 = regASSerial.GetValue("Dif")
            tempName4 = Decrypt(tempName4)

            Try
                ' The stored checksum is already plain digits and converts implicitly; non-numeric
                ' text gives 0.
                int0 = tempName4
            Catch ex As Exception
                int0 = 0
            End Try
        Catch ex As Exception

        End Try

        ' int1 is reused for the combined sum, using the same formula as EnterProductKey.
        int1 = int1 + int2 * 10 + int3 * 10 + int4 * 10

        ' A zero sum or zero checksum means nothing usable was read, so the trial rule applies: up
        ' to 60 days runs unlicensed without timeout, beyond that the expired status is written.
        If int1 = 0 Or int0 = 0 Then
            FORM_MAIN.NotLicensed()
            Dim i As Integer = intInstallTimeSpan()
            If i <= 60 Then
                InstallTimeOut = False
                Exit Sub
            ElseIf i > 60 Then
                InstallTimeOut = True
                SetPeriodExpired()
                Exit Sub
            End If
            Exit Sub
        End If

        ' Same edition rule as EnterProductKey applied to the stored values, but without any
        ' message or dialog handling.
        Select Case int1 - int0
            Case -3
                FORM_MAIN.Licensed()
                LicensedVersion = "PRO"
            Case -7
                FORM_MAIN.Licensed()
                LicensedVersion = "SE"
            ' A stored key that no longer matches is treated like no key, with the same 60-day
            ' cutoff.
            Case Else
                FORM_MAIN.NotLicensed()
                Dim i As Integer = intInstallTimeSpan()
                If i <= 60 Then
                    InstallTimeOut = False
                ElseIf i > 60 Then
                    InstallTimeOut = True
                    SetPeriodExpired()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Overwrites the "Stat" value that SetRegistryLicenseKeys sets, replacing the licensed marker;
    ''' any failure is ignored so the startup check continues.
    ''' </summary>
    Private Sub SetPeriodExpired()
        Dim regASCorpDel As RegistryKey
        Dim regHKCU As RegistryKey
        Try
            regHKCU = Registry.CurrentUser.OpenSubKey("Software", True)
            regASCorpDel = regHKCU.CreateSubKey("Pelnorix\SecurityBM")
            regASCorpDel.SetValue("Stat", Encrypt("AccountServerTestPeriodExpired"))
            regHKCU.Close()
            regASCorpDel.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Returns the days between today and the encrypted install date stored as "Ind", rounded to a
    ''' whole number by the "0" format. If that date can't be read, dat2 keeps the minimum Date
    ''' value, so the span is very large and callers treat it as past 60. The function returns 0
    ''' only when the span or its conversion fails.
    ''' </summary>
    Private Function intInstallTimeSpan() As Integer
        Dim dat1 As Date = Today
        Dim dat2 As Date
        Dim regASCorp As RegistryKey
        Dim tempName0 As Object
        Try
            regASCorp = Registry.CurrentUser.OpenSubKey("Software\Pelnorix\SecurityBM", False)
            tempName0 = regASCorp.GetValue("Ind")
            tempName0 = Decrypt(tempName0)
            dat2 = Convert.ToDateTime(tempName0)
        Catch ex As Exception

        End Try
        Dim tspTime As TimeSpan
        Dim strtemp As String
        Dim inttemp As Integer
        Try
            tspTime = New TimeSpan(dat1.Ticks - dat2.Ticks)
            strtemp = tspTime.TotalDays.ToString("0")
            inttemp = strtemp
            Return inttemp
        Catch ex As Exception

        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Builds the fourth key field from the company name and the three key fields for the edition
    ''' held in DialogSupplierSettings.Version, using the same sum that EnterProductKey checks.
    ''' </summary>
    Public Sub CalcCheckSum()
        strCompanyName = ""
        strTextBoxKey1 = ""
        strTextBoxKey2 = ""
        strTextBoxKey3 = ""
        strCompanyName = DialogLicense.TextBoxCompany.Text.ToString
        strCompanyNameTrim = strCompanyName.Replace(" ", "").ToUpper
        strTextBoxKey1 = Trim(DialogLicense.TextBoxKey1.Text.ToString)
        strTextBoxKey2 = Trim(DialogLicense.TextBoxKey2.Text.ToString)
        strTextBoxKey3 = Trim(DialogLicense.TextBoxKey3.Text.ToString)
        Dim int1 As Integer = 0
        int1 = CalculateIntegerValue(strCompanyNameTrim)
        Dim int2 As Integer = 0
        int2 = CalculateIntegerValue(strTextBoxKey1.ToUpper)
        Dim int3 As Integer = 0
        int3 = CalculateIntegerValue(strTextBoxKey2.ToUpper)
        Dim int4 As Integer = 0
        int4 = CalculateIntegerValue(strTextBoxKey3.ToUpper)
        Dim int0 As Integer = 0
        int0 = int1 + int2 * 10 + int3 * 10 + int4 * 10

        Dim strtemp As String
        strtemp = DialogSupplierSettings.Version
        ' Any edition other than SE or PRO adds nothing, so the resulting checksum matches neither
        ' branch in EnterProductKey.
        Select Case strtemp
            Case "SE"
                int0 = int0 + 7
            Case "PRO"
                int0 = int0 + 3
        End Select

        Dim strCheckSum As String
        ' Worked example: a sum of 12340 for SE gives 12347; positions 1 and 3 hold '2' and '4',
        ' which become "B" and "D", producing "1B3D7". The number needs at least four digits,
        ' otherwise Chars(3) throws.
        strCheckSum = (int0).ToString
        Dim charDif1 As Char = Nothing
        Dim charDif2 As Char = Nothing
        charDif1 = strCheckSum.Chars(1)
        charDif2 = strCheckSum.Chars(3)
        Dim char1 As String = ""
        char1 = ConvertIntDifToChar(charDif1)
        Dim char2 As String = ""
        char2 = ConvertIntDifToChar(charDif2)
        ' Replace changes every copy of the digit; EnterProductKey mirrors these two steps to turn
        ' the letters back into digits.
        strCheckSum = strCheckSum.Replace(strCheckSum.Chars(1), char1)
        strCheckSum = strCheckSum.Replace(strCheckSum.Chars(3), char2)
        DialogLicense.TextBoxKey4.Text = strCheckSum
    End Sub

    ''' <summary>
    ''' Adds ConvertCharToInteger over each character, so empty text gives 0 and a Nothing string
    ''' ends in the Catch with 0. No return type is declared, so the result is an Object that
    ''' callers convert back to Integer.
    ''' </summary>
    Private Function CalculateIntegerValue(ByVal strText As String)
        Dim chartemp As Char
        Dim inttemp1 As Integer = 0
        Try
            Dim int0 As Integer = 0
            For int0 = 0 To strText.Length - 1
                chartemp = strText.Chars(int0)
                inttemp1 = inttemp1 + ConvertCharToInteger(chartemp)
            Next int0

        Catch ex As Exception

        End Try
        Return inttemp1
    End Function

    ''' <summary>
    ''' Fixed weight per uppercase letter and digit; a few symbols share a weight with a letter. Any
    ''' other character, including lowercase letters and spaces, weighs 0, which is why callers
    ''' uppercase first.
    ''' </summary>
    Private Function ConvertCharToInteger(ByVal strChar As String) As Integer
        Select Case strChar
            Case "A", "-"
                Return 123
            Case "B"
                Return 117
            Case "C"
                Return 115
            Case "D"
                Return 932
            Case "E"
                Return 102
            Case "F"
                Return 123
            Case "G", "+"
                Return 438
            Case "H"
                Return 136
            Case "I"
                Return 513
            Case "J"
                Return 827
            Case "K"
                Return 101
            Case "L"
                Return 324
            Case "M"
                Return 283
            Case "N"
                Return 276
            Case "O", "&"
                Return 268
            Case "P"
                Return 343
            Case "Q"
                Return 279
            Case "R", "."
                Return 141
            Case "S"
                Return 346
            Case "T"
                Return 252
            Case "U"
                Return 308
            Case "V"
                Return 134
            Case "W"
                Return 352
            Case "X"
                Return 293
            Case "Y"
                Return 147
            Case "Z"
                Return 313
            Case "1"
                Return 229
            Case "2"
                Return 242
            Case "3"
                Return 181
            Case "4"
                Return 213
            Case "5"
                Return 152
            Case "6"
                Return 237
            Case "7"
                Return 192
            Case "8"
                Return 737
            Case "9"
                Return 203
            Case "0"
                Return 628
        End Select
        Return 0
    End Function

    Private Function ConvertCharDifToZahl(ByVal strDif As String) As String
        Select Case strDif
            Case "A"
                Return "1"
            Case "B"
                Return "2"
            Case "C"
                Return "3"
            Case "D"
                Return "4"
            Case "E"
                Return "5"
            Case "F"
                Return "6"
            Case "G"
                Return "7"
            Case "H"
                Return "8"
            Case "I"
                Return "9"
            Case "J"
                Return "0"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Inverse of ConvertCharDifToZahl, turning digits into A–J; any other input returns "".
    ''' </summary>
    Private Function ConvertIntDifToChar(ByVal intDif As String) As String
        Select Case intDif
            Case "1"
                Return "A"
            Case "2"
                Return "B"
            Case "3"
                Return "C"
            Case "4"
                Return "D"
            Case "5"
                Return "E"
            Case "6"
                Return "F"
            Case "7"
                Return "G"
            Case "8"
                Return "H"
            Case "9"
                Return "I"
            Case "0"
                Return "J"
        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Rijndael with its default 128-bit block, keyed by the MD5 hash of a fixed phrase. A fresh
    ''' random IV is generated on every call and written ahead of the ciphertext, and the whole
    ''' result is Base64-encoded. The same text therefore encrypts differently each time, and
    ''' Decrypt depends on that IV prefix.
    ''' </summary>
    Public Function Encrypt(ByVal TextToEncrypt As String) As String
        Dim Key As Byte()
        Dim IV As Byte()
        Dim InputByteArr As Byte()
        Dim CipherTextByteArr As Byte()
        Dim MS As System.IO.MemoryStream
        Dim CryptoSays As CryptoStream
        Dim RijMang As New RijndaelManaged()
        Dim cryptoService As New MD5CryptoServiceProvider
        ' MD5 yields 16 bytes, giving a 128-bit key; Decrypt must derive the key the same way.
        Key = cryptoService.ComputeHash(ASCIIEncoding.UTF8.GetBytes("strCodeKey"))
        cryptoService.Clear()
        RijMang.Key = Key
        RijMang.GenerateIV()
        IV = RijMang.IV
        MS = New System.IO.MemoryStream()
        ' The IV is written before the encryptor is attached, so it stays unencrypted at the start
        ' of the stream.
        MS.Write(IV, 0, IV.Length)
        CryptoSays = New CryptoStream(MS, RijMang.CreateEncryptor(), CryptoStreamMode.Write)
        'Converts your string into an Array of Bytes, so it can be crypted.
        InputByteArr = System.Text.ASCIIEncoding.UTF8.GetBytes(TextToEncrypt)
        'Writes your Byte Array into the CryptoStream So it's encrypted.
        CryptoSays.Write(InputByteArr, 0, InputByteArr.Length)
        ' Writes the padded final block; without it MS.ToArray would lack the tail of the
        ' ciphertext.
        CryptoSays.FlushFinalBlock()
        'Converts the Memory Stream to an Byte Array
        CipherTextByteArr = MS.ToArray
        'Converts the Byte Array to String, So you can use it, as you like.
        EncryptedText = System.Convert.ToBase64String(CipherTextByteArr)
        'Just clears the CryptoStream, No data will be lost.
        CryptoSays.Close()
        RijMang.Clear()
        TextToEncrypt = String.Empty
        Return EncryptedText
    End Function

    ''' <summary>
    ''' Reverses Encrypt: Base64-decodes, takes the first 16 bytes as the IV and decrypts the rest.
    ''' Invalid Base64 or a Nothing argument throws, which the callers' Try blocks absorb.
    ''' </summary>
    Public Function Decrypt(ByVal EncryptedText As String) As String
        Dim Key As Byte()
        Dim InputByteArr As Byte()
        Dim Obj As Byte()
        Dim MemStr As System.IO.MemoryStream
        Dim CryptoSays As CryptoStream
        Dim RijMang As New RijndaelManaged()
        Dim CurPos As Integer = 16
        Dim cryptoService As New MD5CryptoServiceProvider
        'NOTE this two lines HAS to have the --SAME-- Key/Password like the Encryption
        Key = cryptoService.ComputeHash(ASCIIEncoding.UTF8.GetBytes("strCodeKey"))
        cryptoService.Clear()

        'We need to convert this back to a Byte Array
        InputByteArr = System.Convert.FromBase64String(EncryptedText)
        'A random Init. Vector was saved in the first 16 bytes of the CipharText Array.
        'So we can read the first 16 bytes of the CipharText to get the Random IV Array
        'And we can read the rest of the CipharText to get the values.
        MemStr = New System.IO.MemoryStream(InputByteArr)
        ' 16 bytes, matching both Rijndael's default block size and the IV that Encrypt writes.
        Obj = New Byte(15) {}
        MemStr.Read(Obj, 0, CurPos)
        RijMang.IV = Obj

        'Again we need to enter the same key/Password as used in the encryption.
        RijMang.Key = Key

        'Decrypt the message
        CryptoSays = New CryptoStream(MemStr, RijMang.CreateDecryptor(), CryptoStreamMode.Read)
        ' New Byte(n) allocates n+1 elements, so the buffer is one byte longer than the
        ' ciphertext; only the NumOfBytesRead bytes are decoded into text.
        Obj = New Byte(CInt(MemStr.Length - CurPos)) {}
        Dim NumOfBytesRead As Integer = CryptoSays.Read(Obj, 0, Obj.Length)

        'Converts the Decrypted Byte Array to a String
        DecryptedText = System.Text.UTF8Encoding.UTF8.GetString(Obj, 0, NumOfBytesRead)

        'Just clears the CryptoStream, No data will be lost.
        CryptoSays.Close()
        RijMang.Clear()
        Return DecryptedText
    End Function

End Module
