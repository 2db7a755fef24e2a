' Gates the program behind an activation key tied to the C: volume serial number. On load the form
' shows a loading state, turns the volume serial into a digit code, computes the expected key from
' it, and starts a timer whose single tick compares the first line of key.txt with that key. A
' match hides the form and hands control to Module1.main; otherwise the entry controls appear.
' Submitting a key rewrites key.txt and restarts the timer, so every check reads the same file.
Imports System.IO
Imports System.Management
Imports System.Text

Public Class VBCheck

    ''' <summary>
    ''' GenerateSerial turns this into 3068*3+123 = 9327 and inserts it into every key.
    ''' </summary>
    Dim appCode As String = "3068"
    ''' <summary>
    ''' Computed once in Load, before the timer first fires.
    ''' </summary>
    Dim RightSerial As String
    ''' <summary>
    ''' Lets the tick handler skip the error text on the silent startup check and show it only after
    ''' a submission.
    ''' </summary>
    Dim Tried As Boolean = False

#Region "Events"
    Private Sub VBCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterAll()
        ShowHideAll(False)
        PrintInfo()
        getSomeID()
        ' Must follow getSomeID, which fills tbCode with the digit code the key is derived from.
        RightSerial = GenerateSerial(tbCode.Text)
        tmr_checkkey.Start()
    End Sub
    Private Sub PrintInfo()
        tbInfo.Text = "לקבלת קוד מוצר יש ליצור קשר עם דני בטלפון:" + vbCrLf + "0500000000" + vbCrLf + "או במייל:" + vbCrLf + "support@mail.example"
    End Sub
    Private Sub btnClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClick.Click
        ShowHideAll(False)
        Tried = True
        ' FileMode.Create truncates the old key, so the typed one becomes the file's first line.
        Using fs As FileStream = New FileStream("key.txt", FileMode.Create)
            Dim sw As StreamWriter = New StreamWriter(fs)
            sw.WriteLine(tbSerial.Text.ToString)
            sw.Flush()
            sw.Close()
        End Using
        ' The tick handler stops the timer after one check, so this restart triggers exactly one
        ' re-read of the file just written.
        tmr_checkkey.Start()
    End Sub

    Private Sub OpenFormTwo()
        tmr_checkkey.Stop()
        Me.Hide()
        Module1.main()
    End Sub

    ''' <summary>
    ''' True shows the entry controls and hides the loading label and picture; False does the
    ''' reverse.
    ''' </summary>
    Private Sub ShowHideAll(ByVal bl As Boolean)
        label1.Visible = Not bl
        pbLoading.Visible = Not bl
        tbSerial.Visible = bl
        tbCode.Visible = bl
        tbInfo.Visible = bl
        btnClick.Visible = bl
        btnExit.Visible = bl
        label2.Visible = bl
        label3.Visible = bl
        lblTitle.Visible = bl
        lblMsg.Visible = bl
    End Sub

    Private Sub tmr_checkkey_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr_checkkey.Tick
        Dim key As String
        ' OpenOrCreate lets a first run work without a key file: the empty file makes ReadLine
        ' return Nothing, which shows the entry controls.
        Using fs = New FileStream("key.txt", FileMode.OpenOrCreate)
            Dim str = New StreamReader(fs)
            key = str.ReadLine
            str.Close()
        End Using
        If key IsNot Nothing Then
            If key.Equals(RightSerial) Then
                OpenFormTwo()
            Else
                If Tried Then
                    lblMsg.Text = "קוד שגוי, נסה שוב או התקשר לדני"
                End If
                ShowHideAll(True)
            End If
        Else
            If Tried Then
                lblMsg.Text = "קוד שגוי, נסה שוב או התקשר לדני"
            End If
            ShowHideAll(True)
        End If
        tmr_checkkey.Stop()
    End Sub

#End Region

#Region "Funcs"
    Private Sub getSomeID()
        Dim C As String = "C"
        ' WMI lookup of the C: drive, whose VolumeSerialNumber is hexadecimal text.
        Dim disk As New ManagementObject("win32_logicaldisk.deviceid=""" + C + ":""")
        disk.Get()
        Dim code As String = disk("VolumeSerialNumber").ToString
        tbCode.Text = MakeNumbersOnly(code)
    End Sub
    ''' <summary>
    ''' Replaces letters with digit groups so Long.Parse in GenerateSerial can read the result, e.g.
    ''' "1A2F" becomes "1622". Every replacement is digits only, so no later Replace rewrites an
    ''' earlier output.
    ''' </summary>
    Private Function MakeNumbersOnly(ByVal Code As String) As String
        Code = Code.Replace("A", "6")
        Code = Code.Replace("B", "21")
        Code = Code.Replace("C", "90")
        Code = Code.Replace("D", "52")
        Code = Code.Replace("E", "4")
        Code = Code.Replace("F", "2")
        Code = Code.Replace("G", "30")
        Code = Code.Replace("H", "7")
        Code = Code.Replace("I", "47")
        Code = Code.Replace("J", "63")
        Code = Code.Replace("K", "82")
        Code = Code.Replace("L", "38")
        Code = Code.Replace("M", "45")
        Code = Code.Replace("N", "89")
        Code = Code.Replace("O", "9")
        Code = Code.Replace("P", "1")
        Code = Code.Replace("Q", "5")
        Code = Code.Replace("R", "59")
        Code = Code.Replace("S", "84")
        Code = Code.Replace("T", "3")
        Code = Code.Replace("U", "51")
        Code = Code.Replace("V", "8")
        Code = Code.Replace("W", "73")
        Code = Code.Replace("X", "35")
        Code = Code.Replace("Y", "69")
        Code = Code.Replace("Z", "16")

        Dim sb As New StringBuilder
        sb.Append(Code)

        For i = 0 To sb.Length - 1
            If Asc(sb(i)) < 48 OrElse Asc(sb(i)) > 57 Then
                sb(i) = "5"
            End If
        Next

        Return Code
    End Function

    ''' <summary>
    ''' Rotates left by Index characters: "ABCDE" with Index 2 gives "CDEAB". Index outside 0 to the
    ''' length makes Substring throw.
    ''' </summary>
    Private Function MixString(ByVal Serial As String, ByVal Index As Integer) As String
        Dim Copy1 As String = Serial.Substring(0, Index)
        Dim Copy2 As String = Serial.Substring(Index, Serial.Length - Index)

        Dim sb As New StringBuilder
        sb.Append(Copy2)
        sb.Append(Copy1)

        Serial = sb.ToString

        Return Serial
    End Function

    Private Function GenerateSerial(ByVal Code As String) As String
        ' Codes of four characters or fewer get a message instead of a key.
        If Code.Length > 4 Then
            Dim CodeCopy As String = Code
            ' Multiplies the code by the character code at Length\2+1 ('7' gives 55), then adds
            ' the digit at Length-2 raised to the power of the digit at index 4.
            Dim tempCode As Double = Long.Parse(CodeCopy) * Asc(CodeCopy(CodeCopy.Length \ 2 + 1))
            tempCode += (Double.Parse(CodeCopy(CodeCopy.Length - 2).ToString) ^ (Double.Parse(CodeCopy(4).ToString)))

            CodeCopy = tempCode.ToString
            Dim AppC As Integer = (Integer.Parse(appCode) * 3) + 123

            CodeCopy = CodeCopy.Insert(3, AppC.ToString)

            CodeCopy = MixString(CodeCopy, 2)
            CodeCopy = MixString(CodeCopy, CodeCopy.Length - 4)
            CodeCopy = MixString(CodeCopy, 3)

            Dim sb As New StringBuilder
            sb.Append(CodeCopy)

            ' Subtracting 48 turns a digit character into its value, so digits of the rotated
            ' string pick five positions; the clamps below keep each inside the string.
            Dim newIndex1 As Integer = (Asc(CodeCopy(CodeCopy.Length - 3)) - 48) + 1
            Dim newIndex2 As Integer = Asc(CodeCopy(1)) - 48
            Dim newIndex3 As Integer = (Asc(CodeCopy(CodeCopy.Length \ 2 + 2)) - 48) + 2
            Dim newIndex4 As Integer = Asc(CodeCopy(CodeCopy.Length \ 2 - 1)) - 48
            Dim newIndex5 As Integer = (Asc(CodeCopy(3)) - 48) - 1

            If newIndex1 < 0 Then newIndex1 = 0
            If newIndex2 < 0 Then newIndex2 = 0
            If newIndex3 < 0 Then newIndex3 = 0
            If newIndex4 < 0 Then newIndex4 = 0
            If newIndex5 < 0 Then newIndex5 = 0

            If newIndex1 >= CodeCopy.Length Then newIndex1 = CodeCopy.Length - 1
            If newIndex2 >= CodeCopy.Length Then newIndex2 = CodeCopy.Length - 1
            If newIndex3 >= CodeCopy.Length Then newIndex3 = CodeCopy.Length - 1
            If newIndex4 >= CodeCopy.Length Then newIndex4 = CodeCopy.Length - 1
            If newIndex5 >= CodeCopy.Length Then newIndex5 = CodeCopy.Length - 1

            ' Adding 17 moves '0' (48) to 'A' (65), so these shift digits into letters or beyond;
            ' e.g. '3' (51) with newIndex3 = 4 gives 51+17+4+2 = 74, 'J'.
            Dim char1 As Char = ChrW(Asc(CodeCopy(CodeCopy.Length \ 2)) + 17 + newIndex3 + 2)
            Dim char2 As Char = ChrW(Asc(CodeCopy(3)) + 17 + newIndex4 + 4)
            Dim char3 As Char = ChrW(Asc(CodeCopy(CodeCopy.Length - 1)) + 17 + newIndex1 + 3)
            Dim char4 As Char = ChrW(Asc(CodeCopy(4)) + 17 + newIndex5 + 1)
            Dim char5 As Char = ChrW(Asc(CodeCopy(CodeCopy.Length - 3)) + 17 + newIndex2)

            ' The chars came from CodeCopy, not sb, so these writes don't change each other's
            ' values; when indexes coincide the later write wins.
            sb(newIndex1) = char4
            sb(newIndex2) = char5
            sb(newIndex3) = char1
            sb(newIndex4) = char3
            sb(newIndex5) = char2

            CodeCopy = sb.ToString

            CodeCopy = MixString(CodeCopy, 3)
            CodeCopy = MixString(CodeCopy, CodeCopy.Length \ 2 + 1)
            CodeCopy = MixString(CodeCopy, 2)
            CodeCopy = ChangeNonLetter(CodeCopy)
            Return CodeCopy
        Else
            Return "The code is too short!"
        End If
    End Function

    ''' <summary>
    ''' Turns each character outside 0-9 and A-Z into '2', leaving only digits and capitals.
    ''' </summary>
    Private Function ChangeNonLetter(ByVal Serial As String) As String
        Dim sb As New StringBuilder
        sb.Append(Serial)

        For i = 0 To Serial.Length - 1
            If Asc(sb(i)) < 48 OrElse (Asc(sb(i)) > 57 AndAlso Asc(sb(i)) < 65) OrElse Asc(sb(i)) > 90 Then
                sb(i) = "2"
            End If
        Next

        Return sb.ToString
    End Function
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Centres label1 and pbLoading side by side, 15 pixels above the vertical middle, and centres
    ''' the title.
    ''' </summary>
    Private Sub CenterAll()
        label1.Left = (Me.Width / 2) - (label1.Width / 2) - (pbLoading.Width / 2)
        pbLoading.Left = (Me.Width / 2) + (label1.Width / 2) - (pbLoading.Width / 2)
        label1.Top = (Me.Height / 2) - (label1.Height / 2) - 15
        pbLoading.Top = label1.Top
        lblTitle.Left = (Me.Width / 2) - (lblTitle.Width / 2)
    End Sub
#End Region

End Class
