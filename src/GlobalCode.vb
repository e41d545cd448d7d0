Module GlobalCode
    ''' <summary>
    ''' Adds the letter values of every Hebrew consonant in the text, keyed on the UTF-16 code
    ''' point. Final forms count the same as their base letters, so ך and כ both add 20. Empty text
    ''' returns 0.
    ''' </summary>
    Public Function Hebrew2Numeric(ByVal pstrString As String) As Long
        Dim intI As Integer
        Dim lngSum As Integer
        Dim strCurrentLetter As String
        Dim AscValue As Integer

        ' Mid is 1-based, so the loop runs from 1 to the length and reads one UTF-16 char at a
        ' time. Points stored as separate characters are seen on their own.
        For intI = 1 To Len(pstrString)
            strCurrentLetter = Mid(pstrString, intI, 1)
            AscValue = AscW(strCurrentLetter)

            ' The range 1425 to 1476 also covers the vowel points and the shin and sin dots, so
            ' only the consonants 1488 to 1514 add to the sum. As a result, שׁ and שׂ both add
            ' 300.
            Select Case AscValue
                Case 13, 10 'Carriage return, linefeed
                    'Ignore
                Case 1425 To 1476
                    'Verse marker, Meter marker, Cantillation marker
                Case 1488
                    'א بhalafA200 0
                    lngSum = lngSum + 1
                Case 1489
                    'ב bhʋethA201 0
                    lngSum = lngSum + 2
                Case 1490
                    'ג gĩmelA202 0
                    lngSum = lngSum + 3
                Case 1491
                    'ד dãleth A203 0
                    lngSum = lngSum + 4
                Case 1492
                    'ה häA204 0
                    lngSum = lngSum + 5
                Case 1493
                    'ו vA205 0
                    lngSum = lngSum + 6
                Case 1494
                    'ז zãyinA206 0
                    lngSum = lngSum + 7
                Case 1495
                    'ח cheth A207 0
                    lngSum = lngSum + 8
                Case 1496
                    'ט ṭ ṭethA208 0
                    lngSum = lngSum + 9
                Case 1497
                    'י yodhA209 0
                    lngSum = lngSum + 10
                Case 1498
                    'ך kaph finalA210 0
                    lngSum = lngSum + 20
                Case 1499
                    'כ khaphA211 0
                    lngSum = lngSum + 20
                Case 1500
                    'ל lãmedhA212 0
                    lngSum = lngSum + 30
                Case 1501
                    'ם mem final A213 0
                    lngSum = lngSum + 40
                Case 1502
                    'מ mem A214 0
                    lngSum = lngSum + 40
                Case 1503
                    'ן nün final A215 0
                    lngSum = lngSum + 50
                Case 1504
                    'נ nün A216 0
                    lngSum = lngSum + 50
                Case 1505
                    'ס sãmekhA217 0
                    lngSum = lngSum + 60
                Case 1506
                    'ע ʻayinA218 0
                    lngSum = lngSum + 70
                Case 1507
                    'ף pé finalA219 0
                    lngSum = lngSum + 80
                Case 1508
                    'פ pheA220 0
                    lngSum = lngSum + 80
                Case 1509
                    'ץ ṣãdhé finalA221 0
                    lngSum = lngSum + 90
                Case 1510
                    'צ ṣãdhéA222 0
                    lngSum = lngSum + 90
                Case 1511
                    'ק qoph A223 0
                    lngSum = lngSum + 100
                Case 1512
                    'ר rêshA224 0
                    lngSum = lngSum + 200
                Case 1513
                    'שׁ shiñ A225 0
                    lngSum = lngSum + 300
                Case 1514
                    'ת tãwA226 0
                    lngSum = lngSum + 400
                ' These five code points add nothing, and Stop pauses here when a debugger is
                ' attached.
                Case 1520 'Qamets that's not part of a word
                    If Debugger.IsAttached Then Stop
                Case 1521 'Vet with rafe (for BHS)
                    If Debugger.IsAttached Then Stop
                Case 1522 'Only occurs in Isaiah 25:5 and Ezekiel 14:9
                    If Debugger.IsAttached Then Stop
                Case 1523 'Sholom on Vav
                    If Debugger.IsAttached Then Stop
                Case 1524 'Pattah on tav
                    If Debugger.IsAttached Then Stop
                ' Any other character, including spaces and every Greek letter in mixed text, is
                ' written to the console and adds nothing.
                Case Else
                    Console.WriteLine("case" & vbTab & AscW(strCurrentLetter) & "'" & vbTab & strCurrentLetter)
                    Console.WriteLine(strCurrentLetter)
            End Select
        Next

        Hebrew2Numeric = lngSum
    End Function

    ''' <summary>
    ''' Adds letter values for lowercase Greek only; capitals and accented letters have other code
    ''' points and add 0. No letter maps to 6, 90 or 900, so zeta is 7. Example: λογος =
    ''' 30+70+3+70+200 = 373.
    ''' </summary>
    Public Function Greek2Numeric(ByVal pstrString As String) As Long
        Dim intI As Integer
        Dim lngSum As Integer = 0
        Dim strCurrentLetter As String
        Dim AscValue As Integer

        For intI = 1 To Len(pstrString)
            strCurrentLetter = Mid(pstrString, intI, 1)
            AscValue = AscW(strCurrentLetter)

            Select Case AscValue
                ' Space and the brackets add 0, the same as the Case Else below, so listing them
                ' changes no result.
                Case 32 'Space
                    lngSum = lngSum + 0
                Case 91 '[
                    lngSum = lngSum + 0
                Case 93 ']
                    lngSum = lngSum + 0
                Case 945 'Alpha
                    lngSum = lngSum + 1
                Case 946 'Beta
                    lngSum = lngSum + 2
                Case 947 'Gamma
                    lngSum = lngSum + 3
                Case 948 'Delta
                    lngSum = lngSum + 4
                Case 949 'Epsilon
                    lngSum = lngSum + 5
                Case 950 'Zeta
                    lngSum = lngSum + 7
                Case 951 'Eta
                    lngSum = lngSum + 8
                Case 952 'Theta
                    lngSum = lngSum + 9
                Case 953 'Iota 
                    lngSum = lngSum + 10
                Case 954 'Kappa
                    lngSum = lngSum + 20
                Case 955 'Lamda
                    lngSum = lngSum + 30
                Case 956 'Mu
                    lngSum = lngSum + 40
                Case 957 'Nu
                    lngSum = lngSum + 50
                Case 958 'Xi
                    lngSum = lngSum + 60
                Case 959 'Omicron
                    lngSum = lngSum + 70
                Case 960 'Pi
                    lngSum = lngSum + 80
                Case 961 'Rho
                    lngSum = lngSum + 100
                ' ς and σ both add 200.
                Case 962 'Sigma (final)
                    lngSum = lngSum + 200
                Case 963 'Sigma
                    lngSum = lngSum + 200
                Case 964 'Tau
                    lngSum = lngSum + 300
                Case 965 'Upsilon
                    lngSum = lngSum + 400
                Case 966 'Phi
                    lngSum = lngSum + 500
                Case 967 'Chi
                    lngSum = lngSum + 600
                Case 968 'Psi
                    lngSum = lngSum + 700
                Case 969 'Omega
                    lngSum = lngSum + 800
                ' Unlike the Hebrew version, unknown characters are skipped silently, so Hebrew
                ' letters in the same text add 0 here.
                Case Else
            End Select
        Next

        Greek2Numeric = lngSum
    End Function
End Module
