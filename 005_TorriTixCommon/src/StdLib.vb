Imports System.Windows.Forms
Imports System.IO
Imports System.Diagnostics
Imports System.Collections
Imports System.Collections.ObjectModel
Imports System.Threading

''' <summary>
''' Stateless shared helpers for conversion, picker lists, drive listing and the GUI thread
''' check.
''' </summary>
Public Class StdLib
    Public Const cVarFormLogoPath As String = "TempLogos"
    Public Const cMainGuiThreadName As String = "MainGUI"

    ''' <summary>
    ''' This relies on the GUI thread having been named cMainGuiThreadName. An unnamed thread
    ''' has Name Nothing and always gives False.
    ''' </summary>
    Public Shared Function IsMainGuiThread() As Boolean
        Return String.Equals(Thread.CurrentThread.Name, cMainGuiThreadName)
    End Function

    ''' <summary>
    ''' Throws InvalidOperationException rather than returning, so callers stop before touching
    ''' controls from another thread.
    ''' </summary>
    Public Shared Sub EnsureMainGuiThread()
        If Not IsMainGuiThread() Then _
            Throw New InvalidOperationException("This code must execute on the main GUI thread")
    End Sub

    ''' <summary>
    ''' Sjekker hvorvidt EditValue fra kontroll er valid. Returnerer True/False.
    ''' </summary>
    Public Shared Function IsEditValueValid(ByVal vEditValue As Object) As Boolean
        ' Nothing, DBNull (its text is empty), empty text and a boxed Integer zero count as
        ' invalid. Equals(0) compares against an Integer, so a Decimal or Long zero counts as
        ' valid.
        If Not vEditValue Is Nothing AndAlso _
            Not String.IsNullOrEmpty(vEditValue.ToString) AndAlso _
            Not vEditValue.Equals(0) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 1440 twips per inch divided by dots per inch. At 96 DPI both results are 15.
    ''' </summary>
    Public Shared Sub TwipsPerPixel(ByVal pGraphics As Graphics, ByRef pTwipsPerPixelX As Decimal, ByRef pTwipsPerPixelY As Decimal)
        pTwipsPerPixelX = 1440.0 / pGraphics.DpiX
        pTwipsPerPixelY = 1440.0 / pGraphics.DpiY
    End Sub

    ''' <summary>
    ''' Makes a Unicode SQL string literal with an N prefix and each single quote doubled, so
    ''' it's becomes N'it''s'.
    ''' </summary>
    Public Shared Function SetApostrof(ByVal value As String) As String
        Return "N'" & Replace(value, "'", "''", , , CompareMethod.Text) & "'"
    End Function

    ''' <summary>
    ''' Sett første bokstav til å være stor bokstav, og resten til slik de er.
    ''' </summary>
    Public Shared Function FirstCharToUpperCase(ByVal vString As String) As String
        ' Only the first character changes, using the current culture's ToUpper. Nothing or
        ' empty input comes back unchanged.
        If Not String.IsNullOrEmpty(vString) Then
            Dim vFirstChar As String = vString(0)
            vFirstChar = vFirstChar.ToUpper
            vString = vString.Remove(0, 1)
            vString = vString.Insert(0, vFirstChar)
        End If
        Return vString
    End Function

    ''' <summary>
    ''' Quarter-hour steps from 0 to 525 minutes (8:45), giving 36 entries. Each Id is the
    ''' minute count.
    ''' </summary>
    Public Shared Function MakeMinutesList() As List(Of EnumerationValue)
        Dim vMinutesList As New List(Of EnumerationValue)
        For i As Integer = 0 To 525 Step 15
            Dim vMinStr As String = CInt(Math.Floor(i / 60)).ToString & ":" & i Mod 60
            ' The text is three characters only when the minutes are 0, so "1:0" is padded to
            ' "1:00". A two-digit hour would make the length 5 and Substring would throw; the
            ' 525 limit keeps hours to one digit.
            vMinStr = vMinStr & "00".Substring(0, 4 - vMinStr.Length)
            Dim vVal As New EnumerationValue(i, vMinStr)
            vMinutesList.Add(vVal)
        Next
        Return vMinutesList
    End Function

    ''' <summary>
    ''' One entry per integer from vFromNo to vToNo inclusive, with the Id equal to the number.
    ''' The list is empty when vFromNo &gt; vToNo.
    ''' </summary>
    Public Shared Function MakeNumbersList(ByVal vFromNo As Integer, ByVal vToNo As Integer) As List(Of EnumerationValue)
        Dim vNumbersList As New List(Of EnumerationValue)
        For i As Integer = vFromNo To vToNo
            Dim vVal As New EnumerationValue(i, i)
            vNumbersList.Add(vVal)
        Next
        Return vNumbersList
    End Function

    ''' <summary>
    ''' The Ids are positions 0 to 4 mapped to 1, 10, 20, 50 and 75. Reordering the lines
    ''' changes which value an Id selects.
    ''' </summary>
    Public Shared Function MakePercentList() As List(Of EnumerationValue)
        Dim vPercentList As New List(Of EnumerationValue)

        vPercentList.Add(New EnumerationValue(0, 1))
        vPercentList.Add(New EnumerationValue(1, 10))
        vPercentList.Add(New EnumerationValue(2, 20))
        vPercentList.Add(New EnumerationValue(3, 50))
        vPercentList.Add(New EnumerationValue(4, 75))

        Return vPercentList
    End Function

    Public Shared Function GetComputerName()
        Return My.Computer.Name
    End Function

    Public Shared Function fsysAdminRoleName() As String
        Return "PV_sysadmin_jada"
    End Function

    ''' <summary>
    ''' Gir navn og type på diskene.
    ''' </summary>
    Public Shared Function GetDisk() As ArrayList

        Dim vDiskList As ArrayList = New ArrayList()
        Dim vDiskData As String
        ' Indexes follow System.IO.DriveType values.
        Dim vDriveTypeNames(6) As String
        vDriveTypeNames(0) = "Unknown"
        vDriveTypeNames(1) = "NoRootDirectory"
        vDriveTypeNames(2) = "Removable"
        vDriveTypeNames(3) = "Harddisk(local)"
        vDriveTypeNames(4) = "Nettdisk"
        vDriveTypeNames(5) = "CD/DVD"
        vDriveTypeNames(6) = "RAM Disk"

        ' Zero-based index into the array contain disk types.
        Dim iType As Integer

        Dim Drive As DriveInfo
        Dim drives As ReadOnlyCollection(Of DriveInfo) = My.Computer.FileSystem.Drives

        For Each Drive In drives
            ' Drives that are not ready, such as an empty optical drive, are skipped because
            ' reading VolumeLabel on them throws.
            If Drive.IsReady Then
                iType = Drive.DriveType
                ' Each entry has the form "Name;Type;Label", for example
                ' "C:\;Harddisk(local);System".
                vDiskData = Drive.Name & ";" & vDriveTypeNames(iType) & ";" & Drive.VolumeLabel
                vDiskList.Add(vDiskData)
            End If
        Next

        Return vDiskList
    End Function

    ''' <summary>
    ''' Returnerer simpel arraylist med navnene til alle diskene.
    ''' </summary>
    Public Shared Function GetDiskSimple() As ArrayList

        Dim vDiskList As ArrayList = New ArrayList()
        Dim vDiskData As String

        Dim Drive As DriveInfo
        Dim drives As ReadOnlyCollection(Of DriveInfo) = My.Computer.FileSystem.Drives

        ' Uses the same readiness filter as GetDisk but keeps only the root names, such as
        ' "C:\".
        For Each Drive In drives
            If Drive.IsReady Then
                vDiskData = Drive.Name
                vDiskList.Add(vDiskData)
            End If
        Next

        Return vDiskList
    End Function

    ''' <summary>
    ''' Fjerne alle tegn i pSigns fra streng.
    ''' </summary>
    Public Shared Function RemoveCharacters(pSigns As ArrayList) As String
        Dim result = ""

        Return result
    End Function

    ''' <summary>
    ''' Tvinger et objekt til å få datatypen string. Dersom objektet inneholder en verdi
    ''' som kan konverteres til en streng, returneres denne, ellers returneres en string.empty.
    ''' </summary>
    ''' <param name="pValue">Objektet som skal konverteres til en streng.</param>
    ''' <returns>
    ''' Dersom objektet inneholder en verdi som kan konverteres til en streng,
    ''' returneres denne strengen, ellers returneres en string.empty.
    ''' </returns>
    Public Shared Function pvCStr(ByVal pValue As Object,
                                  Optional ByVal pValueIfNull As String = "") As String
        ' DBNull and Nothing both give pValueIfNull. Every other value goes through
        ' Convert.ToString, so numbers and dates use the current culture.
        If IsDBNull(pValue) OrElse pValue Is Nothing Then
            Return pValueIfNull
        End If
        Return Convert.ToString(pValue)
    End Function

    ''' <summary>
    ''' Tvinger et objekt til å få datatypen integer. Dersom objektet inneholder en verdi
    ''' som kan konverteres til en heltallsverdi av typen integer, returneres denne,
    ''' ellers returneres verdien 0.
    ''' </summary>
    ''' <param name="pValue">Objektet som skal konverteres til en heltallsverdi.</param>
    ''' <returns>
    ''' Dersom objektet inneholder en verdi som kan konverteres til en heltallsverdi,
    ''' returneres denne, ellers returneres et 0.
    ''' </returns>
    Public Shared Function pvCInt(ByVal pValue As Object,
                                  Optional ByVal pValueIfNull As Integer = 0) As Integer
        If IsDBNull(pValue) OrElse pValue Is Nothing Then
            Return pValueIfNull
        End If
        ' pValue is implicitly converted to String here, so a value whose text is empty
        ' returns the default.
        If String.IsNullOrEmpty(pValue) Then Return pValueIfNull
        ' Only plain digits 0-9 pass; "-5", "2.5", " 7" and "1 000" all give pValueIfNull. A
        ' digit string above Int32.MaxValue also gives pValueIfNull.
        Dim vResult As Integer
        If StringHelper.IsOnlyDigits(Convert.ToString(pValue)) AndAlso
            Integer.TryParse(Convert.ToString(pValue), vResult) Then
            Return vResult
        End If
        Return pValueIfNull
    End Function

    ''' <summary>
    ''' Tvinger et objekt til å få datatypen long. Dersom objektet inneholder en verdi
    ''' som kan konverteres til en heltallsverdi av typen long, returneres denne,
    ''' ellers returneres verdien 0.
    ''' </summary>
    ''' <param name="pValue">Objektet som skal konverteres til en heltallsverdi.</param>
    ''' <returns>
    ''' Dersom objektet inneholder en verdi som kan konverteres til en heltallsverdi,
    ''' returneres denne, ellers returneres et 0.
    ''' </returns>
    Public Shared Function pvCInt64(ByVal pValue As Object,
                                    Optional ByVal pValueIfNull As Long = 0) As Long
        If IsDBNull(pValue) OrElse pValue Is Nothing Then
            Return pValueIfNull
        End If
        ' Same digit-only rules as pvCInt.
        If String.IsNullOrEmpty(pValue) Then Return pValueIfNull
        If StringHelper.IsOnlyDigits(Convert.ToString(pValue)) Then
            Return Convert.ToInt64(pValue)
        End If
        Return pValueIfNull
    End Function

    ''' <summary>
    ''' Tvinger et objekt til å få datatypen decimal. Dersom objektet inneholder en verdi
    ''' som kan konverteres til en heltallsverdi av typen decimal, returneres denne,
    ''' ellers returneres verdien 0.
    ''' </summary>
    ''' <param name="pValue">Objektet som skal konverteres til en decimalverdi.</param>
    ''' <returns>
    ''' Dersom objektet inneholder en verdi som kan konverteres til en decimalverdi,
    ''' returneres denne, ellers returneres 0.
    ''' </returns>
    Public Shared Function pvCDec(ByVal pValue As Object,
                                  Optional ByVal pValueIfNull As Decimal = 0) As Decimal
        If IsDBNull(pValue) OrElse pValue Is Nothing Then
            Return pValueIfNull
        End If
        ' Unlike pvCInt, this accepts negatives and culture-formatted decimals such as "2,5"
        ' under a comma-decimal culture.
        If IsNumeric(pValue) Then
            Return Convert.ToDecimal(pValue)
        End If
        Return pValueIfNull
    End Function

    Public Shared Function pvShortDate(ByVal pDate As Object) As Date
        ' Anything IsDate rejects, including DBNull and Nothing, gives today's date. The time
        ' of day is always dropped.
        If IsDate(pDate) Then
            Return CDate(pDate).Date
        Else
            Return Date.Today.Date
        End If
    End Function

    ''' <summary>
    ''' Hands pAddress to the shell, so a URL opens in the default browser and a file path opens
    ''' in its associated program.
    ''' </summary>
    Public Shared Sub FollowHyperlink(pAddress As String)
        Process.Start(pAddress)
    End Sub
End Class
