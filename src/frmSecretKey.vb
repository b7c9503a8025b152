Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
''' <summary>
''' The form keeps a random key and IV made on load. Its shared methods never read those fields;
''' they derive their DES key and IV from the password string each time they are called.
''' </summary>
Public Class frmSecretKey
    Dim bytKey0 As Byte()
    Dim bytKey As Byte()
    Dim bytIV As Byte()

    Private Sub frmSecretKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '暗号化キーの作成
        Dim alg As New RijndaelManaged()

        'キーと初期化ベクトルを作成
        'IVの生成
        alg.GenerateKey()
        alg.GenerateIV()

        bytKey0 = alg.Key
        bytIV = alg.IV

        bytKey = bytKey0
    End Sub
#Region "ファイルの暗号化関数 "
    ''' <summary>
    ''' Reads the whole file into memory, encrypts it with DES and writes the result to fileName
    ''' &amp; ".enc". DES uses 8-byte keys and blocks, so Key and IV are both folded from the same
    ''' password bytes and end up equal. DecryptFile reverses this when given the same password.
    ''' </summary>
    Public Shared Sub EncryptFile(ByVal fileName As String, ByVal key As String)
        '読み込むファイルストリームを開く
        Dim rfs As New System.IO.FileStream( _
            fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        '一度にすべて読み込む
        Dim srcWrite(rfs.Length - 1) As Byte
        rfs.Read(srcWrite, 0, srcWrite.Length)
        rfs.Close()

        '暗号化オブジェクトを作成する
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        'パスワードから共有鍵と初期化ベクタを作成
        Dim keyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        '鍵のサイズは共通鍵暗号アルゴリズムの鍵のサイズにリサイズする
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        'IVの長さは共通鍵暗号アルゴリズムのブロックサイズにリサイズする
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '書き込むファイルストリームを開く
        Dim wfs As New System.IO.FileStream( _
            fileName & ".enc", System.IO.FileMode.Create, System.IO.FileAccess.Write)
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = _
            des.CreateEncryptor()
        '書き込む
        Dim cs As New System.Security.Cryptography.CryptoStream( _
            wfs, encryptor, System.Security.Cryptography.CryptoStreamMode.Write)
        cs.Write(srcWrite, 0, srcWrite.Length)
        ' Closing the CryptoStream writes the final padded block, so it must close before wfs or
        ' that block would be lost.
        cs.Close()
        wfs.Close()
    End Sub

#End Region
#Region "ファイルの複合函数 "
    ''' <summary>
    ''' Streams the decrypted data into a new file, using the same password-derived key and IV as
    ''' EncryptFile.
    ''' </summary>
    Public Shared Sub DecryptFile(ByVal fileName As String, ByVal key As String)
        '暗号化オブジェクトを作成する
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        'パスワードから共有鍵と初期化ベクタを作成
        Dim keyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        '鍵のサイズは共通鍵暗号アルゴリズムの鍵のサイズにリサイズする
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        'IVの長さは共通鍵暗号アルゴリズムのブロックサイズにリサイズする
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '読み込むファイルストリームを開く
        Dim rfs As New System.IO.FileStream( _
            fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
            des.CreateDecryptor()
        '読み込む
        Dim cs As New System.Security.Cryptography.CryptoStream( _
            rfs, decryptor, System.Security.Cryptography.CryptoStreamMode.Read)

        Dim writeFileName As String
        '.encを取ったファイル名
        If fileName.ToLower().EndsWith(".enc") Then
            writeFileName = fileName.Substring(0, fileName.Length - 4)
        Else
            '最後に.decをつける
            writeFileName = fileName & ".dec"
        End If

        '書き込むファイルストリームを開く
        Dim wfs As System.IO.FileStream = Nothing
        Try
            wfs = New System.IO.FileStream( _
                writeFileName, System.IO.FileMode.Create, System.IO.FileAccess.Write)

            '読み込み、書き込む
            Dim buf(4095) As Byte
            ' Copies 4096 bytes at a time until Read returns 0. Ciphertext that does not end in
            ' valid padding, such as one made with another password, raises a
            ' CryptographicException here or when cs closes.
            Dim len As Integer = cs.Read(buf, 0, buf.Length)
            Do While len > 0
                wfs.Write(buf, 0, len)
                len = cs.Read(buf, 0, buf.Length)
            Loop
        Catch
            ' On any failure the partly written output is closed and deleted, then the same
            ' exception is rethrown.
            If wfs IsNot Nothing Then
                wfs.Close()
                System.IO.File.Delete(writeFileName)
            End If
            Throw
        Finally
            '閉じる
            If wfs IsNot Nothing Then wfs.Close()
            ' The nested Try closes rfs even when closing cs throws, which can happen if the final
            ' block is invalid.
            Try
                cs.Close()
            Finally
                rfs.Close()
            End Try
        End Try
    End Sub

#End Region
#Region "リサイズ配列用プロシージャ "
    ''' <summary>
    ''' Fits bytes to newSize. Shorter input is padded with zeros; longer input is folded by XORing
    ''' byte i into position i mod newSize. For example, 10 bytes b0..b9 with newSize 8 give b0 Xor
    ''' b8, b1 Xor b9, then b2..b7.
    ''' </summary>
    Private Shared Function ResizeBytesArray(ByVal bytes As Byte(), ByVal newSize As Integer) As Byte()
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        Dim i As Integer
        Dim j As Integer

        If bytes.Length <= newSize Then
            'enBytesの要素数が、newSize以下ならそのままコピー
            For i = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else
            'enBytesの要素数が、newSizeより大きければ、
            'はみ出した部分をnewBytesにXORする
            j = 0
            For i = 0 To bytes.Length - 1
                newBytes(j) = newBytes(j) Xor bytes(i)
                j = j + 1
                If newBytes.Length <= j Then
                    j = 0
                End If

            Next
        End If
        Return newBytes
    End Function

#End Region
#Region "文字列の暗号化函数 "
    ''' <summary>
    ''' Encrypts the UTF-8 bytes of str and returns them as Base64 text. DecryptString with the same
    ''' key returns the original str.
    ''' </summary>
    Public Shared Function EncryptString(ByVal str As String, ByVal key As String) As String
        '文字列をByte型配列に変換する
        Dim strBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(str)

        '暗号化オブジェクトを作成する
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        'パスワードから共有鍵と初期化ベクタを作成
        Dim keyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        '鍵のサイズは共通鍵暗号アルゴリズムの鍵のサイズにリサイズする
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        'IVの長さは共通鍵暗号アルゴリズムのブロックサイズにリサイズする
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '暗号化する
        Dim ms As New System.IO.MemoryStream()
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = _
            des.CreateEncryptor()
        Dim cs As New System.Security.Cryptography.CryptoStream( _
            ms, encryptor, System.Security.Cryptography.CryptoStreamMode.Write)
        cs.Write(strBytes, 0, strBytes.Length)
        ' FlushFinalBlock adds padding before ms.ToArray reads the stream, so the output is always
        ' a whole number of 8-byte blocks. For example, a 5-byte string gives 8 bytes, which are
        ' 12 Base64 characters.
        cs.FlushFinalBlock()

        '暗号化されたデータを取り出す
        Dim encrypted As Byte() = ms.ToArray()

        '閉じる
        cs.Close()
        ms.Close()

        'Base64で文字列に変更して結果を返す
        Return System.Convert.ToBase64String(encrypted)
    End Function
#End Region
#Region "文字列の複合化函数 "
    ''' <summary>
    ''' Reverses EncryptString: Base64 decode, DES decrypt, then UTF-8 decode. Text that is not
    ''' valid Base64 makes FromBase64String throw.
    ''' </summary>
    Public Shared Function DecryptString(ByVal str As String, ByVal key As String) As String
        '暗号化オブジェクトを作成する
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()
        'パスワードから共有鍵と初期化ベクタを作成
        Dim keyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(key)
        '鍵のサイズは共通鍵暗号アルゴリズムの鍵のサイズにリサイズする
        des.Key = ResizeBytesArray(keyBytes, des.Key.Length)
        'IVの長さは共通鍵暗号アルゴリズムのブロックサイズにリサイズする
        des.IV = ResizeBytesArray(keyBytes, des.IV.Length)

        '文字列をByte型配列に変換する
        Dim strBytes As Byte() = System.Convert.FromBase64String(str)

        '複号化する
        Dim ms As New System.IO.MemoryStream(strBytes)
        Dim decryptor As System.Security.Cryptography.ICryptoTransform = _
            des.CreateDecryptor()
        Dim cs As New System.Security.Cryptography.CryptoStream( _
            ms, decryptor, System.Security.Cryptography.CryptoStreamMode.Read)
        ' ReadToEnd pulls every decrypted block through cs and decodes the bytes as UTF-8,
        ' matching the encoding that EncryptString used.
        Dim sr As New System.IO.StreamReader(cs, System.Text.Encoding.UTF8)
        Dim decrypted As String = sr.ReadToEnd()

        '閉じる
        sr.Close()
        cs.Close()
        ms.Close()

        Return decrypted
    End Function
#End Region


End Class
