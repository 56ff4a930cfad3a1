Imports System.Text
Imports System.Security.Cryptography
Imports Breeze.Common.Logging

''' <summary>
''' Signs text with DSA and checks those signatures later. The signature string holds the 40-byte
''' signature packed into 20 UTF-16 characters, followed by the public key as XML, so it carries
''' everything needed to verify it.
''' </summary>
Public Class Encryption

    'The following method is for reading the values in the embedded database and encrypting
    'those settings.  This probably doesn't need to be run again. 
    Friend Sub EncryptDefaultData()
        Dim dt As New Data.DataTable
        Dim dt2 As New Data.DataTable
        Dim dr As DataRow, dr2 As DataRow
        Dim i As Long, t() As String, j As Integer, SSQL As String
        Dim prev_table As String
        Dim sql() As String
        Dim sb As New StringBuilder
        Dim ue As New UnicodeEncoding
        Dim SecurityString As String


        ' One row per primary-key column of each table whose name starts with "lkp", sorted by
        ' table and key order. That sort lets the loop spot a new table just by comparing each row
        ' with the previous one.
        SSQL = "select t.table_name,i.column_name from information_schema.tables as t left join " & _
                "information_schema.indexes as i on t.table_name=i.table_name where substring(coalesce(index_name,''),1,3)='PK_' and substring(t.table_name,1,3)='lkp' " & _
                "order by t.table_name,ordinal_position"
        queries.RunQuery(SSQL, dt)

        prev_table = ""
        ' Index 0 of sql and t is left empty, because every new table increments i before storing.
        ' Tables therefore sit at 1..UBound, matching the loop that starts at 1 below.
        i = 0
        ReDim sql(i)
        For Each dr In dt.Rows
            If DbValueToString(dr.Item("column_name")) = "" Then
                MsgBox("error b16d9a5019434c49a50f2834d68853ae")
            End If
            ' For the first row of a table, the full column list is built and ordered by that key
            ' column. Later rows of the same table add more key columns to the ORDER BY. Example:
            ' lkpX has columns A, B, C and key columns A then B, which gives "select [A],[B],[C]
            ' from lkpX order by [A],[B]".
            If prev_table <> dr.Item("table_name") Then
                i = i + 1
                ReDim Preserve sql(i)
                ReDim Preserve t(i)
                prev_table = dr.Item("table_name")
                t(i) = dr.Item("table_name")
                SSQL = "select column_name from information_schema.columns where table_name='" & t(i).Replace("'", "''") & "' order by ordinal_position"
                queries.RunQuery(SSQL, dt2)
                For Each dr2 In dt2.Rows
                    sql(i) = sql(i) & ",[" & dr2.Item("column_name") & "]"
                Next
                ' Each column was added with a leading comma, and Mid(...,2) removes the first
                ' one.
                sql(i) = "select " & Mid(sql(i), 2) & " from " & t(i) & " order by [" & dr.Item("column_name") & "]"
            Else
                sql(i) = sql(i) & ",[" & dr.Item("column_name") & "]"
            End If
        Next
        ' The text is laid out as the table name on its own line, then one line per row with each
        ' value prefixed by ";". A row (1, "x") becomes ";1;x".
        For i = 1 To UBound(sql)
            queries.RunQuery(sql(i), dt)
            sb.AppendLine(t(i))
            For Each dr In dt.Rows
                ' j counts from 1, so j - 1 gives the zero-based column index.
                For j = 1 To dt.Columns.Count
                    sb.Append(";" & dr(j - 1))
                Next
                sb.AppendLine()
            Next
        Next

        ' The whole dump is hashed and signed in one step.
        WriteSecurityInfo(sb, SecurityString)
    End Sub


    ''' <summary>
    ''' The file's bytes are decoded as UTF-16, signed, and the signature string is written to
    ''' filename &amp; ".sec", which is overwritten if it exists. The file itself is left unchanged.
    ''' Returns False if signing fails or any exception is logged.
    ''' </summary>
    Friend Function EncryptFile(ByVal filename As String) As Boolean
        Dim u As New UnicodeEncoding, b() As Byte, sb As New StringBuilder, SecurityInfoString As String
        EncryptFile = False
        Try

            Using FRead As New IO.FileStream(filename, IO.FileMode.Open)
                ' An empty file gives ReDim b(-1), which is a zero-length array.
                ReDim b(FRead.Length() - 1)
                FRead.Read(b, 0, FRead.Length())
            End Using
            ' CheckFile must decode the file the same way, or the hash it rebuilds will differ.
            sb.Append(u.GetString(b, 0, b.Length))
            If Not WriteSecurityInfo(sb, SecurityInfoString) Then Exit Function
            ' The signature characters are copied as they are: an encoder would replace an unpaired
            ' surrogate among them.
            ReDim b(SecurityInfoString.Length * 2 - 1)
            Buffer.BlockCopy(SecurityInfoString.ToCharArray(), 0, b, 0, b.Length)
            ' The sidecar holds 2 bytes per character. A 20-character signature plus n characters
            ' of XML gives 40 + 2n bytes.
            Using FWrite As New IO.FileStream(filename & ".sec", IO.FileMode.Create)
                FWrite.Write(b, 0, b.Length)
            End Using
            EncryptFile = True

        Catch Ex As Exception
            Logger.Log(LoggerType.Error, "Error in EncryptFile.", Ex)
        End Try
    End Function


    ''' <summary>
    ''' Reverses EncryptFile: it reads the file and its .sec sidecar, rebuilds the signature string
    ''' from the raw UTF-16 units, and verifies it. A missing sidecar or any other exception is
    ''' logged and returns False.
    ''' </summary>
    Friend Function CheckFile(ByVal filename As String) As Boolean
        Dim u As New UnicodeEncoding, b() As Byte, sb As New StringBuilder, SecurityInfoString As String
        Dim b2() As Byte, SecFile As String
        CheckFile = False
        Try
            Using FRead As New IO.FileStream(filename, IO.FileMode.Open)
                ReDim b(FRead.Length() - 1)
                FRead.Read(b, 0, FRead.Length())
            End Using
            sb.Append(u.GetString(b, 0, b.Length))
            Using SecRead As New IO.FileStream(filename & ".sec", IO.FileMode.Open)
                ReDim b2(SecRead.Length() - 1)
                SecRead.Read(b2, 0, SecRead.Length())
            End Using
            ' Any odd trailing byte is dropped. For example, 41 bytes give 20 characters, and 40
            ' bytes are copied.
            Dim secChars(b2.Length \ 2 - 1) As Char
            Buffer.BlockCopy(b2, 0, secChars, 0, secChars.Length * 2)
            SecFile = New String(secChars)
            CheckFile = SecFileIsValid(sb, SecFile)
        Catch Ex As Exception
            Logger.Log(LoggerType.Error, "Error in CheckFile.", Ex)
        End Try

    End Function


    Friend Function WriteSecurityInfo(ByVal TextToEncrypt As StringBuilder, ByRef SecurityInfoString As String) As Boolean
        ' A new provider makes a fresh key pair on each call, so each signature string carries its
        ' own public key. The private parameters are used only to sign.
        Dim dsa As New DSACryptoServiceProvider()
        Dim encryptedtext() As Byte
        Dim retval As Boolean = False
        SecurityInfoString = ""
        Try
            Dim bytesToBeSigned() As Byte = SHA256HashFile(TextToEncrypt)
            ' SHA-256 yields 32 bytes, and only the first 20 are kept so the length fits the SHA1
            ' setting.
            ReDim Preserve bytesToBeSigned(19)  'limit array to SHA1 output
            encryptedtext = DSASignHash(bytesToBeSigned, dsa.ExportParameters(True), "SHA1")
            ' The length is fixed at 40 bytes so the copy below fills exactly 20 characters.
            ReDim Preserve encryptedtext(39)
            Dim signatureChars(19) As Char
            Buffer.BlockCopy(encryptedtext, 0, signatureChars, 0, encryptedtext.Length)
            ' Characters 1–20 are the signature, and character 21 onward is the public key XML.
            ' Passing False leaves out the private parameters. SecFileIsValid splits the string at
            ' this same boundary.
            SecurityInfoString = New String(signatureChars) & dsa.ToXmlString(False)
            retval = True
        Catch Ex As Exception
            ' On failure the string stays "" and the function returns False.
            MsgBox(Ex.Message.ToString)
            Logger.Log(LoggerType.Error, "Error in WriteSecurityInfo.", Ex)
        End Try
        dsa.Clear()
        WriteSecurityInfo = retval

    End Function

    Friend Function SecFileIsValid(ByVal TextToEncrypt As StringBuilder, ByVal SecurityInfoString As String) As Boolean
        Dim dsa As New DSACryptoServiceProvider()
        Dim bytesToBeSigned(39) As Byte
        Dim retval As Boolean = False

        Try
            ' The first 20 characters go back into 40 signature bytes. A string shorter than 20
            ' characters throws here, which results in False.
            Buffer.BlockCopy(SecurityInfoString.ToCharArray(0, 20), 0, bytesToBeSigned, 0, 40)
            ' Mid is 1-based, so position 21 is the first character after the signature.
            dsa.FromXmlString(Mid(SecurityInfoString, 21))
            Dim b() As Byte = SHA256HashFile(TextToEncrypt)
            ReDim Preserve b(19)   'limit array to SHA1 output
            ' The hash is rebuilt and truncated exactly as in WriteSecurityInfo. The result is
            ' True only if it matches the signature under the embedded key.
            retval = DSAVerifyHash(b, bytesToBeSigned, dsa.ExportParameters(False), "SHA1")
        Catch Ex As Exception
            MsgBox(Ex.Message.ToString)
            Logger.Log(LoggerType.Error, "Error in SecFileIsValid.", Ex)
        End Try
        dsa.Clear()
        SecFileIsValid = retval
    End Function


    Friend Function SHA256HashFile(ByVal TextToEncrypt As StringBuilder) As Byte()
        'Computes the hash value of the text using the SHA256Managed class.
        Dim sha As New SHA256Managed()
        Dim binDataString As Byte()
        Dim uencoding As New UTF8Encoding
        ' The text is hashed as UTF-8 bytes, so the same text always gives the same 32-byte value.
        binDataString = uencoding.GetBytes(TextToEncrypt.ToString)
        Dim hashValue() As Byte = sha.ComputeHash(binDataString)
        Return hashValue
    End Function


    ''' <summary>
    ''' The caller passes private parameters along with a hash already cut to the length HashAlg
    ''' expects.
    ''' </summary>
    Friend Function DSASignHash(ByVal HashToSign() As Byte, ByVal DSAKeyInfo As DSAParameters, ByVal HashAlg As String) As Byte()
        ' Create a new DSA signing object.
        Dim DSA As New DSACryptoServiceProvider

        ' Import the key information.
        DSA.ImportParameters(DSAKeyInfo)

        ' Create an DSASignatureFormatter object to perform the signing.
        Dim DSASigFormatter As New DSASignatureFormatter(DSA)

        ' Set the hash algorithm to the passed value.
        DSASigFormatter.SetHashAlgorithm(HashAlg)

        ' Create a signature for HashToSign and return it.
        Return DSASigFormatter.CreateSignature(HashToSign)
    End Function


    ''' <summary>
    ''' Uses only the key parameters passed in. An exception here goes to the caller, and
    ''' SecFileIsValid catches it and returns False.
    ''' </summary>
    Friend Function DSAVerifyHash(ByVal HashValue() As Byte, ByVal SignedHashValue() As Byte, ByVal DSAKeyInfo As DSAParameters, ByVal HashAlg As String) As Boolean
        ' Create a new DSA signing object.
        Dim DSA As New DSACryptoServiceProvider

        ' Import the key information.
        DSA.ImportParameters(DSAKeyInfo)

        ' Create an DSASignatureDeformatter object and pass it the DSA crypto service provider to perform the verification.
        Dim DSADeformatter As New DSASignatureDeformatter(DSA)

        ' Set the hash algorithm to the passed value.
        DSADeformatter.SetHashAlgorithm(HashAlg)

        ' Verify signature and return the result.
        Return DSADeformatter.VerifySignature(HashValue, SignedHashValue)
    End Function

End Class
