Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

''' <summary>
''' Groups two reversible string ciphers behind Encrypt and Decrypt. One is the PviPro chain of XOR,
''' reversal, pair swapping and Base64; the other is Rijndael over UTF-8 with Base64 output. Text
''' must be decrypted with the same Algorithm value it was encrypted with.
''' </summary>
Public Class CryptHelper
   ''' <summary>
   ''' 16 bytes, one 128-bit block, which is Rijndael's default block size; shared by every Rijndael
   ''' call in both directions.
   ''' </summary>
   Private Shared _RijndaelInitializationVector() As Byte = New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                                                                       &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}

   ''' <summary>
   ''' 32 bytes, so CreateEncryptor and CreateDecryptor work with a 256-bit key; both directions
   ''' must use this same array.
   ''' </summary>
   Private Shared _RijndaelKey() As Byte = New Byte() {&H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                                                       &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                                                       &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0, _
                                                       &H0, &H0}

   ''' <summary>
   ''' Keeps the first character and uses its code as an 8-bit mask. The rest is taken in pairs from
   ''' position 2, and pair k is swapped when bit (k-1) Mod 8 of the mask is set. The first
   ''' character never moves and each swap undoes itself, so a second call restores the input, which
   ''' is how fPviProDecrypt reverses it. Example: "Aabcd" with mask 65 swaps "ab" (bit 0 set) and
   ''' keeps "cd" (bit 1 clear), giving "Abacd". An empty string fails at Asc.
   ''' </summary>
   Private Shared Function fPviProSubCrypt(ByVal vInn As String)
      Dim difCar As Integer
      Dim indexL As Integer
      Dim indexBit As Integer
      Dim keyCar As Integer
      Dim string1 As String
      '============================================================================================
      '==   in ingresso ha una stringa di caratteri                                              ==
      '==   in uscita la stessa stringa di caratteri con le sotto coppie invertite.              ==
      '============================================================================================

      keyCar = Asc(Left$(vInn, 1))

      string1 = Left$(vInn, 1)
      indexL = 2
      ' The outer loop restarts the mask at bit 0 after every eight pairs, so strings longer than
      ' 17 characters reuse the mask.
      Do While indexL < Len(vInn)
         difCar = 1
         For indexBit = 1 To 8
            If indexL < Len(vInn) Then
               If (keyCar And difCar) Then
                  string1 = string1 & Mid$(vInn, indexL + 1, 1) & Mid$(vInn, indexL, 1)
               Else
                  string1 = string1 & Mid$(vInn, indexL, 1) & Mid$(vInn, indexL + 1, 1)
               End If
            Else
               Exit For
            End If
            difCar = difCar * 2
            indexL = indexL + 2
         Next indexBit
      Loop
      ' When the characters after the first are odd in number, indexL stops on the last one, which
      ' is copied unchanged.
      If indexL = Len(vInn) Then
         string1 = string1 & Right$(vInn, 1)
      End If

      Return string1
   End Function

   ''' <summary>
   ''' Maps one character of the standard Base64 alphabet to its 6-bit value: A-Z to 0-25, a-z to
   ''' 26-51, 0-9 to 52-61, '+' to 62 and '/' to 63. Anything else, '=' included, gives -1, and only
   ''' the first character of vInn is read.
   ''' </summary>
   Private Shared Function fBase64Sub(ByVal vInn As String) As Integer
      Dim v As Integer
      '============================================================================================
      '== Questa funzione restituisce il valore esadecimale che corrisponde al Base64 passato    ==
      '== in ingresso.                                                                           ==
      '== viene restitutio il valore del Base64                                                  ==
      '== viene restitutio il valore -1 In caso di errore                                        ==
      '============================================================================================
      If Asc(vInn) >= Asc("A") And Asc(vInn) <= Asc("Z") Then
         v = Asc(vInn) - Asc("A")
      ElseIf Asc(vInn) >= Asc("a") And Asc(vInn) <= Asc("z") Then
         v = Asc(vInn) - Asc("a") + 26
      ElseIf Asc(vInn) >= Asc("0") And Asc(vInn) <= Asc("9") Then
         v = Asc(vInn) - Asc("0") + 52
      ElseIf vInn = "+" Then
         v = 62
      ElseIf vInn = "/" Then
         v = 63
      Else
         v = -1
      End If

      Return v
   End Function

   ''' <summary>
   ''' Decodes Base64 four characters at a time into Chr codes, up to three per group. A group
   ''' shorter than four characters, '=' in a group's first two positions, or a character outside
   ''' the alphabet returns String.Empty, which fPviProDecrypt treats as failure. Example: "QUI="
   ''' gives 16, 20, 8, so p1 = 16*4 + 20\16 = 65 and p2 = (20 And 15)*16 + 8\4 = 66. The '=' sets
   ''' p3 = -1, so the result is "AB".
   ''' </summary>
   Private Shared Function fFraBase64(ByVal vInn As String) As String
      Dim v As String
      Dim p1 As Integer
      Dim p2 As Integer
      Dim p3 As Integer
      Dim index As Integer
      Dim val1 As Integer
      '============================================================================================
      '== Questa funzione prende in ingresso una stringa di caratteri che sono sicuramente       ==
      '== saranno contenuti nella tabella **BASE 64** ed effettua la conversione.                ==
      '== Restituisce una stringa con i caratteri convertiti                                     ==
      '============================================================================================
      v = String.Empty
      index = 1
      While index <= Len(vInn)
         ' calcolo la prima parte del primo byte
         If index < Len(vInn) Then
            If Mid$(vInn, index, 1) = "=" Then
               Return String.Empty
            Else
               val1 = fBase64Sub(Mid$(vInn, index, 1))
               If val1 < 0 Then
                  Return String.Empty
               End If
               p1 = val1 * 4
            End If
            index = index + 1
         Else
            Return String.Empty
         End If

         ' calcolo la seconda parte del primo byte
         If index < Len(vInn) Then
            If Mid$(vInn, index, 1) = "=" Then
               Return String.Empty
            Else
               val1 = fBase64Sub(Mid$(vInn, index, 1))
               If val1 < 0 Then
                  Return String.Empty
               End If
               p1 = p1 + (val1 \ 16)
               p2 = (val1 And &HF) * 16
            End If
            index = index + 1
         Else
            Return String.Empty
         End If

         ' calcolo la prima parte del secondo byte
         If index < Len(vInn) Then
            If Mid$(vInn, index, 1) = "=" Then
               ' -1 in p2 and p3 marks a group that carries one byte only; the append step below
               ' skips negative parts.
               p2 = -1
               p3 = -1
            Else
               val1 = fBase64Sub(Mid$(vInn, index, 1))
               If val1 < 0 Then
                  Return String.Empty
               End If
               p2 = p2 + (val1 \ 4)
               p3 = (val1 And &H3) * 64
            End If
            index = index + 1
         Else
            Return String.Empty
         End If

         ' calcolo la seconda parte del secondo byte
         If index <= Len(vInn) Then
            If Mid$(vInn, index, 1) = "=" Then
               p3 = -1
            Else
               val1 = fBase64Sub(Mid$(vInn, index, 1))
               If val1 < 0 Then
                  Return String.Empty
               End If
               p3 = p3 + val1
            End If
            index = index + 1
         End If

         ' Chr maps codes above 127 through the current ANSI code page, matching the encoding
         ' fPviProEncrypt used to produce these bytes.
         v = v & Chr(p1)
         If p2 >= 0 Then
            v = v & Chr(p2)
            If p3 >= 0 Then
               v = v & Chr(p3)
            End If
         End If
      End While
      Return v
   End Function

   ''' <summary>
   ''' Returns an empty input as is. Otherwise a random character with code 1-255 is prepended, and
   ''' each input character is XORed with the previous output character, plus index Mod 3, modulo
   ''' 256. The tail after the seed is then reversed, passed through fPviProSubCrypt, turned into
   ''' ANSI code-page bytes and Base64-encoded. The random seed makes repeated calls on the same
   ''' text give different results.
   ''' </summary>
   Public Shared Function fPviProEncrypt(ByVal vInn As String) As String
      Dim v As String
      Dim index As Integer
      '============================================================================================
      '== Questa funzione prende in ingresso una stringa di caratteri e restituisce            ==
      '== una stringa con caratteri  **BASE 64** rappresentanti la cifratura della STRINGA      ==
      '============================================================================================
      If vInn = "" Then
         Return vInn
      End If

      v = Chr(Int(255 * Rnd() + 1))
      For index = 1 To Len(vInn)
         ' Precedence gives ((input Xor previous) + index Mod 3) And 255. Example: seed "A" (65)
         ' and input "B" (66) give (66 Xor 65) + 1 = 4, so v becomes "A" & Chr(4). An XOR of 255
         ' at index 2 gives 257 And 255 = 1.
         v = v + Chr((Asc(Mid$(vInn, index, 1)) Xor Asc(Mid$(v, index, 1))) + index Mod 3 And 255)
      Next index

      ' The seed stays first because fPviProSubCrypt takes its mask from it and decryption reads
      ' it as the first key.
      v = Left$(v, 1) & StrReverse(Right$(v, Len(v) - 1))
      v = fPviProSubCrypt(v)
      ' Bytes come from the current culture's ANSI code page, so decryption needs the same code
      ' page to restore the same characters.
      v = System.Convert.ToBase64String(Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetBytes(v.ToCharArray))

      Return v
   End Function

   ''' <summary>
   ''' Undoes fPviProEncrypt in reverse order: Base64 decode, fPviProSubCrypt again, re-reverse the
   ''' tail, then XOR each character with the adjusted next one. If decoding yields nothing, the
   ''' input is returned unchanged, so undecodable text comes back as if it were plaintext.
   ''' </summary>
   Public Shared Function fPviProDecrypt(ByVal vInn As String) As String
      Dim v As String
      Dim d As String
      Dim index As Integer
      d = String.Empty
      '============================================================================================
      '== Questa funzione prende in ingresso una stringa di caratteri che sono sicuramente       ==
      '== saranno contenuti nella tabella **BASE 64** ed effettua la decodifica                  ==
      '== Restituisce la stringa decifrata o, se la decodifica del base 64 fallisce              ==
      '== (possibile corruzione dei dati), la stringa passata in ingresso                        ==
      '============================================================================================
      v = fFraBase64(vInn)
      If v = "" Then
         Return vInn
      End If
      v = fPviProSubCrypt(v)
      v = Left$(v, 1) & StrReverse(Right$(v, Len(v) - 1))


      For index = 1 To Len(v) - 1
         ' Precedence gives current Xor ((next - index Mod 3) And 255), and the And wraps a
         ' negative difference back into 0-255. Example: "A" & Chr(4) gives 65 Xor (4 - 1) = 66,
         ' which is "B". A next code of 1 at index 2 gives -1 And 255 = 255. The result has
         ' Len(v)-1 characters, because the seed only serves as the first key.
         d = d & Chr(Asc(Mid$(v, index, 1)) Xor ((Asc(Mid$(v, index + 1, 1)) - index Mod 3)) And 255)
      Next index

      Return d
   End Function

   ''' <summary>
   ''' Pvi has no separate cipher; it returns the Rijndael output, so Pvi and PviRijndael data are
   ''' interchangeable.
   ''' </summary>
   Public Shared Function fPviEncrypt(ByVal vText As String) As String
      Return PviRijndaelEncrypt(vText)
   End Function

   Public Shared Function fPviDecrypt(ByVal vText As String) As String
      Return PviRijndaelDecrypt(vText)
   End Function

   ''' <summary>
   ''' Encodes the text as UTF-8, encrypts it with RijndaelManaged using the shared key and IV and
   ''' the class defaults (CBC mode, PKCS7 padding), and returns Base64. With key and IV fixed,
   ''' equal inputs give equal outputs, unlike PviPro.
   ''' </summary>
   Public Shared Function PviRijndaelEncrypt(ByVal vText As String) As String
      Dim Rijndael As New System.Security.Cryptography.RijndaelManaged
      Dim EncryptorTransform As ICryptoTransform = Rijndael.CreateEncryptor(_RijndaelKey, _RijndaelInitializationVector)
      Dim vBuf() As Byte = System.Text.Encoding.UTF8.GetBytes(vText)
      Dim retVal As String
      Using MSEncrypt As New MemoryStream
         Using CSEncrypt As New CryptoStream(MSEncrypt, EncryptorTransform, CryptoStreamMode.Write)
            CSEncrypt.Write(vBuf, 0, vBuf.Length())
            ' FlushFinalBlock writes the padded last block; without it the final block would be
            ' missing from the output.
            CSEncrypt.FlushFinalBlock()
         End Using

         ' ToArray is read after the CryptoStream is disposed, which also closes MSEncrypt;
         ' MemoryStream.ToArray still works on a closed stream.
         retVal = System.Convert.ToBase64String(MSEncrypt.ToArray)
      End Using
      Return retVal
   End Function

   ''' <summary>
   ''' Reverses PviRijndaelEncrypt, but unlike fPviProDecrypt it never falls back to the input.
   ''' Invalid Base64 throws FormatException from FromBase64String, and a wrong key or broken
   ''' padding throws CryptographicException at FlushFinalBlock.
   ''' </summary>
   Public Shared Function PviRijndaelDecrypt(ByVal vText As String) As String
      Dim Rijndael As New System.Security.Cryptography.RijndaelManaged
      Dim DecryptorTransform As ICryptoTransform = Rijndael.CreateDecryptor(_RijndaelKey, _RijndaelInitializationVector)
      Dim vBuf() As Byte = System.Convert.FromBase64String(vText)
      Dim retVal As String
      Using MSDecrypt As New MemoryStream
         Using CSDecrypt As New CryptoStream(MSDecrypt, DecryptorTransform, CryptoStreamMode.Write)
            CSDecrypt.Write(vBuf, 0, vBuf.Length())
            CSDecrypt.FlushFinalBlock()
         End Using

         retVal = Encoding.UTF8.GetString(MSDecrypt.ToArray)
      End Using
      Return retVal
   End Function

   ''' <summary>
   ''' Selects the cipher for Encrypt and Decrypt; Pvi and PviRijndael give the same output.
   ''' </summary>
   Public Enum Algorithm
      PviPro
      Pvi
      PviRijndael
   End Enum

   ''' <summary>
   ''' Defaults to PviPro when no algorithm is given. A value outside the enum falls to Case Else
   ''' and comes back unchanged.
   ''' </summary>
   Public Shared Function Encrypt(ByVal stringToEncrypt As String, Optional ByVal algorithm As Algorithm = Algorithm.PviPro) As String
      Select Case algorithm
         Case CryptHelper.Algorithm.PviPro
            Return fPviProEncrypt(stringToEncrypt)
         Case CryptHelper.Algorithm.Pvi
            Return fPviEncrypt(stringToEncrypt)
         Case CryptHelper.Algorithm.PviRijndael
            Return PviRijndaelEncrypt(stringToEncrypt)
         Case Else
            Return stringToEncrypt
      End Select
   End Function

   ''' <summary>
   ''' Must be called with the same algorithm used for Encrypt; omitting it assumes PviPro. An
   ''' undefined value returns the input unchanged.
   ''' </summary>
   Public Shared Function Decrypt(ByVal stringToDecrypt As String, Optional ByVal algorithm As Algorithm = Algorithm.PviPro) As String
      Select Case algorithm
         Case CryptHelper.Algorithm.PviPro
            Return fPviProDecrypt(stringToDecrypt)
         Case CryptHelper.Algorithm.Pvi
            Return fPviDecrypt(stringToDecrypt)
         Case CryptHelper.Algorithm.PviRijndael
            Return PviRijndaelDecrypt(stringToDecrypt)
         Case Else
            Return stringToDecrypt
      End Select
   End Function
End Class
