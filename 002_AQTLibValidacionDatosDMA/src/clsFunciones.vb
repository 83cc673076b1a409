' Turns numeric message codes into text and provides range checks for a single number and for one
' column of a DataTable. msg reads aqt001.txt in the application folder and returns the text
' between the first pair of double quotes on the first line whose leading number equals the code.
' If the file gives no answer, it uses msgdeFuente's fixed resource table. ecoMensajes asks msg
' for every code from 0 to 10000 and writes each non-empty text to copia.txt in that same
' code-plus-quoted-text layout. Entre2 and DTEntre2 share one rule: the lower bound is inclusive,
' and an upper bound of -1 means no upper limit.
Option Strict Off
Option Explicit On

Imports System.IO

Friend Class clsFunciones
    ''' <summary>
    ''' Da el mensaje (en niveles de log que no utilizo) correspondiente a un código
    ''' Utilizando "aqt001.txt" y si no lo encuentro de los recursos (msgdeFuente).
    ''' </summary>
    ''' <param name="iCod"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function msg(ByVal iCod As Integer) As String 'en niveles de log que no utilizo
        ' Looks up the text for code iCod, first in aqt001.txt next to the application, then in
        ' the embedded resources. Any failure reading the file is swallowed and falls back to
        ' msgdeFuente, including a missing file or reaching its end.
        Dim line As String
        ' Holds the pieces of the current line split on double quotes, so index 1 is the text
        ' inside the first pair of quotes.
        Dim sMsg As String()
        Dim sMsg1 As String
        Try
            ' The file is reopened and scanned from the top on every call. If it does not exist,
            ' the constructor throws and control goes straight to the resource fallback.
            Using MsgFile As New StreamReader(My.Application.Info.DirectoryPath & "\aqt001.txt")
                Do
                    ' At end of file ReadLine returns Nothing, so the Split below throws, and the
                    ' Catch is what ends the search.
                    line = MsgFile.ReadLine
                    sMsg = line.Split(""""c)
                    ' Val reads only the leading number and ignores spaces, so 12 "Texto" gives
                    ' 12. A line with no leading digits gives 0, so such a line matches code 0.
                    If Val(line) = iCod Then
                        ' A matching line with no double quote splits into a single part, so
                        ' indexing 1 throws and the lookup falls back to msgdeFuente.
                        sMsg1 = sMsg(1)
                        Return sMsg1
                    End If
                Loop
            End Using
        Catch ex As Exception
        End Try
        'Parece que lo que se haya muere
        Return msgdeFuente(iCod)

    End Function

    ''' <summary>
    ''' Fixed map from code to resource string, for codes 0 to 65, 75, 78 and a sparse range from 501 to
    ''' 608. Any code not listed returns an empty string, which ecoMensajes treats as no message.
    ''' </summary>
    Private Function msgdeFuente(ByVal iCod As Integer) As String
        ' Each listed code maps to the resource of the same number. Gaps such as 66 to 74, 586 or
        ' 593 to 600 fall through to the empty result below.
        Select Case iCod
            Case 0
                Return My.Resources.e0
            Case 1
                Return My.Resources.e1
            Case 2
                Return My.Resources.e2
            Case 3
                Return My.Resources.e3
            Case 4
                Return My.Resources.e4
            Case 5
                Return My.Resources.e5
            Case 6
                Return My.Resources.e6
            Case 7
                Return My.Resources.e7
            Case 8
                Return My.Resources.e8
            Case 9
                Return My.Resources.e9
            Case 10
                Return My.Resources.e10
            Case 11
                Return My.Resources.e11
            Case 12
                Return My.Resources.e12
            Case 13
                Return My.Resources.e13
            Case 14
                Return My.Resources.e14
            Case 15
                Return My.Resources.e15
            Case 16
                Return My.Resources.e16
            Case 17
                Return My.Resources.e17
            Case 18
                Return My.Resources.e18
            Case 19
                Return My.Resources.e19
            Case 20
                Return My.Resources.e20
            Case 21
                Return My.Resources.e21
            Case 22
                Return My.Resources.e22
            Case 23
                Return My.Resources.e23
            Case 24
                Return My.Resources.e24
            Case 25
                Return My.Resources.e25
            Case 26
                Return My.Resources.e26
            Case 27
                Return My.Resources.e27
            Case 28
                Return My.Resources.e28
            Case 29
                Return My.Resources.e29
            Case 30
                Return My.Resources.e30
            Case 31
                Return My.Resources.e31
            Case 32
                Return My.Resources.e32
            Case 33
                Return My.Resources.e33
            Case 34
                Return My.Resources.e34
            Case 35
                Return My.Resources.e35
            Case 36
                Return My.Resources.e36
            Case 37
                Return My.Resources.e37
            Case 38
                Return My.Resources.e38
            Case 39
                Return My.Resources.e39
            Case 40
                Return My.Resources.e40
            Case 41
                Return My.Resources.e41
            Case 42
                Return My.Resources.e42
            Case 43
                Return My.Resources.e43
            Case 44
                Return My.Resources.e44
            Case 45
                Return My.Resources.e45
            Case 46
                Return My.Resources.e46
            Case 47
                Return My.Resources.e47
            Case 48
                Return My.Resources.e48
            Case 49
                Return My.Resources.e49
            Case 50
                Return My.Resources.e50
            Case 51
                Return My.Resources.e51
            Case 52
                Return My.Resources.e52
            Case 53
                Return My.Resources.e53
            Case 54
                Return My.Resources.e54
            Case 55
                Return My.Resources.e55
            Case 56
                Return My.Resources.e56
            Case 57
                Return My.Resources.e57
            Case 58
                Return My.Resources.e58
            Case 59
                Return My.Resources.e59
            Case 60
                Return My.Resources.e60
            Case 61
                Return My.Resources.e61
            Case 62
                Return My.Resources.e62
            Case 63
                Return My.Resources.e63
            Case 64 'e64acuifNinguno
                Return My.Resources.e64acuifNinguno
            Case 65 'e65accelemFiltNinguna
                Return My.Resources.e65accelemFiltNinguna
            Case 75
                Return My.Resources.e75
            Case 78
                Return My.Resources.e78
            Case 501
                Return My.Resources.e501
            Case 511
                Return My.Resources.e511
            Case 512
                Return My.Resources.e512
            Case 513
                Return My.Resources.e513
            Case 521
                Return My.Resources.e521
            Case 522
                Return My.Resources.e522
            Case 523
                Return My.Resources.e523
            Case 524
                Return My.Resources.e524
            Case 525
                Return My.Resources.e525
            Case 526
                Return My.Resources.e526
            Case 531
                Return My.Resources.e531
            Case 532
                Return My.Resources.e532
            Case 533
                Return My.Resources.e533
            Case 534
                Return My.Resources.e534
            Case 535
                Return My.Resources.e535
            Case 536
                Return My.Resources.e536
            Case 537
                Return My.Resources.e537
            Case 538
                Return My.Resources.e538
            Case 539
                Return My.Resources.e539
            Case 540
                Return My.Resources.e540
            Case 541
                Return My.Resources.e541
            Case 542
                Return My.Resources.e542
            Case 543
                Return My.Resources.e543
            Case 544
                Return My.Resources.e544
            Case 550
                Return My.Resources.e550
            Case 551
                Return My.Resources.e551
            Case 552
                Return My.Resources.e552
            Case 553
                Return My.Resources.e553
            Case 554
                Return My.Resources.e554
            Case 555
                Return My.Resources.e555
            Case 556
                Return My.Resources.e556
            Case 557
                Return My.Resources.e557
            Case 558
                Return My.Resources.e558
            Case 559
                Return My.Resources.e559
            Case 560
                Return My.Resources.e560
            Case 561
                Return My.Resources.e561
            Case 562
                Return My.Resources.e562
            Case 563
                Return My.Resources.e563
            Case 564
                Return My.Resources.e564
            Case 565
                Return My.Resources.e565
            Case 566
                Return My.Resources.e566
            Case 567
                Return My.Resources.e567
            Case 568
                Return My.Resources.e568
            Case 569
                Return My.Resources.e569

            Case 570
                Return My.Resources.e570
            Case 571
                Return My.Resources.e571

            Case 580
                Return My.Resources.e580
            Case 581
                Return My.Resources.e581
            Case 582
                Return My.Resources.e582
            Case 583
                Return My.Resources.e583
            Case 584
                Return My.Resources.e584
            Case 585
                Return My.Resources.e585
            Case 587
                Return My.Resources.e587
            Case 588
                Return My.Resources.e588
            Case 589
                Return My.Resources.e589
            Case 590
                Return My.Resources.e590
            Case 591
                Return My.Resources.e591
            Case 592
                Return My.Resources.e592
            Case 601
                Return My.Resources.e601
            Case 602
                Return My.Resources.e602
            Case 603
                Return My.Resources.e603
            Case 604
                Return My.Resources.e604
            Case 605
                Return My.Resources.e605
            Case 606
                Return My.Resources.e606
            Case 607
                Return My.Resources.e607
            Case 608
                Return My.Resources.e608
        End Select
        ' An empty result means no text for the code. ecoMensajes skips such codes, and msg passes
        ' the empty string on to its caller unchanged.
        Return ""
    End Function


    ''' <summary>
    ''' True when aiVal is at least aiInf and, unless aiSup is -1, at most aiSup. For example,
    ''' Entre2(5, 0) is True and Entre2(5, 0, 4) is False. Entre2(-3, -5, -1) is True because -1 is
    ''' read as having no upper limit.
    ''' </summary>
    Function Entre2(ByVal aiVal As Double, _
                    ByVal aiInf As Double, _
                    Optional ByVal aiSup As Double = -1) As Boolean
        If aiVal < aiInf Then Return False
        If aiSup <> -1 And aiVal > aiSup Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Applies the Entre2 rule to the asItem column of every row and returns False at the first
    ''' value out of range. A table with no rows returns True.
    ''' </summary>
    Function DTEntre2(ByVal aDT As DataTable, _
                    ByVal asItem As String, _
                    ByVal aiInf As Double, _
                    Optional ByVal aiSup As Double = -1) As Boolean
        Dim m As Double
        Dim n As Integer
        For n = 0 To aDT.Rows.Count - 1
            ' Val converts only the leading numeric part and uses a period as the decimal point,
            ' so "3,5" becomes 3 and non-numeric text becomes 0.
            m = Val(aDT.Rows(n).Item(asItem))
            If m < aiInf Then Return False
            If aiSup <> -1 And m > aiSup Then Return False
        Next
        Return True
    End Function


    ''' <summary>
    ''' Writes out the full code-to-text table as msg resolves it, so codes present in aqt001.txt
    ''' show the file's text and all others show resource text.
    ''' </summary>
    Friend Sub ecoMensajes() 'sigo sin entender para que sirve ecomensajes
        Dim sMsg As String


        Try
            ' The StreamWriter replaces any existing copia.txt. Any I/O error is swallowed by the
            ' Catch below, which can leave a partly written file behind.
            Using SW As New StreamWriter(My.Application.Info.DirectoryPath & "\copia.txt")
                ' Each of the 10001 codes calls msg, and each call reopens and rescans aqt001.txt.
                For I As Integer = 0 To 10000
                    sMsg = msg(I)
                    If sMsg <> "" Then
                        ' Code 3 with the text Abc is written as 3 "Abc", the layout that msg's
                        ' Val and Split expect.
                        SW.WriteLine(I & " """ & sMsg & """")
                    End If
                Next
                SW.Close()
            End Using
        Catch e As Exception

        End Try
    End Sub

End Class
