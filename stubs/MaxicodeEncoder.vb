' This file is part of the stand-in for the barcode control library (outside code that can't be had); it encodes MaxiCode symbols by its own code, after ISO/IEC 16023.

Namespace IDAutomation.Windows.Forms.Maxicode

    ''' <summary>Builds the module grid of a MaxiCode symbol (ISO/IEC 16023).</summary>
    Friend Module MaxicodeEncoder

        Private Const SetA As Integer = 0
        Private Const SetB As Integer = 1
        Private Const SetE As Integer = 4
        Private Const NumericShift As Integer = 31
        Private Const PadValue As Integer = 33

        ' Code set value of each character code 0..255 in sets A..E, -1 where the set lacks it.
        Private ReadOnly SetValues As Integer(,) = BuildSetValues()

        ' Log and antilog tables of GF(64) with the primitive polynomial x^6 + x + 1.
        Private ReadOnly GfExp As Integer() = BuildGfExp()
        Private ReadOnly GfLog As Integer() = BuildGfLog()

        ' Modules of the primary codewords 0..8, which wind round the bullseye: one line per
        ' codeword, most significant bit first, each as row * 100 + column.
        Private ReadOnly CentreBits As Integer() = {
            1519, 1719, 916, 1016, 1117, 1116,
            2213, 2212, 2313, 2312, 2117, 2216,
            913, 912, 1013, 1012, 1210, 2010,
            2018, 1219, 1218, 1319, 1318, 1419,
            2315, 2314, 1819, 1919, 1918, 2019,
            1508, 1708, 2110, 2311, 2215, 2214,
            915, 914, 1015, 1014, 1010, 1110,
            1721, 919, 918, 1019, 1119, 1118,
            1506, 1606, 1707, 1706, 1521, 1520}

        ' Top-left modules (row * 100 + column) of the 2 x 3 blocks of primary codewords 9..19.
        Private ReadOnly CentreBlocks As Integer() = {1208, 1808, 2118, 2108, 908, 1220, 1820, 1806, 1206, 920, 2120}

        ' Dark orientation modules round the bullseye and the two dark modules at the top right.
        Private ReadOnly DarkModules As Integer() = {28, 29, 910, 911, 1011, 1507, 1608, 1620, 1720, 2210, 2217, 2310, 2317}

        ' Returns the symbol's 33 rows x 30 columns of hexagons, (row, column), True for a dark one.
        ' The central bullseye (rings) is NOT part of the grid: the caller draws it. The orientation
        ' modules that the standard fixes ARE set in the grid.
        Friend Function Encode(ByVal mode As Integer, ByVal data As String, ByVal postalCode As String, ByVal countryCode As String, ByVal serviceClass As String) As Boolean(,)
            mode = Math.Max(2, Math.Min(6, mode))
            Dim secondaryData As Integer = If(mode = 5, 68, 84)
            Dim words(143) As Integer

            If mode <= 3 Then
                Dim primary As Long = PrimaryMessage(mode, postalCode, countryCode, serviceClass)
                For i As Integer = 0 To 9
                    words(i) = CInt((primary >> (6 * i)) And 63)
                Next
                EncodeText(data, secondaryData).CopyTo(words, 20)
            Else
                ' The primary message holds the mode and the first nine data codewords.
                Dim message As List(Of Integer) = EncodeText(data, 9 + secondaryData)
                words(0) = mode
                For i As Integer = 0 To message.Count - 1
                    words(If(i < 9, i + 1, i + 11)) = message(i)
                Next
            End If

            ' Error correction: primary in one block, secondary in odd and even interleaved blocks.
            AddCheckWords(words, 0, 1, 10, 10)
            Dim secondaryCheck As Integer = If(mode = 5, 28, 20)
            For parity As Integer = 0 To 1
                AddCheckWords(words, 20 + parity, 2, secondaryData \ 2, secondaryCheck)
            Next

            Return PlaceModules(words)
        End Function

        ''' <summary>Packs the 60-bit structured carrier message of modes 2 and 3.</summary>
        Private Function PrimaryMessage(ByVal mode As Integer, ByVal postalCode As String, ByVal countryCode As String, ByVal serviceClass As String) As Long
            Dim postal As Long = 0
            If mode = 2 Then
                ' Up to nine digits and their count.
                Dim count As Integer = 0
                For Each c As Char In If(postalCode, "")
                    If count < 9 AndAlso c >= "0"c AndAlso c <= "9"c Then
                        postal = postal * 10 + AscW(c) - 48
                        count += 1
                    End If
                Next
                postal = postal Or (CLng(count) << 30)
            Else
                ' Six code set A characters, padded with spaces.
                Dim text As String = If(postalCode, "").ToUpperInvariant().PadRight(6).Substring(0, 6)
                For Each c As Char In text
                    Dim value As Integer = If(AscW(c) <= 255, SetValues(SetA, AscW(c)), -1)
                    postal = (postal << 6) Or If(value >= 0, value, 32)
                Next
            End If
            Return mode Or (postal << 4) Or (CLng(ParseNumber(countryCode)) << 40) Or (CLng(ParseNumber(serviceClass)) << 50)
        End Function

        ''' <summary>The digits of the text as a number, non-digits ignored, at most 999.</summary>
        Private Function ParseNumber(ByVal text As String) As Integer
            Dim number As Integer = 0
            For Each c As Char In If(text, "")
                If c >= "0"c AndAlso c <= "9"c Then number = Math.Min(999, number * 10 + AscW(c) - 48)
            Next
            Return number
        End Function

        ''' <summary>
        ''' Encodes the text into exactly capacity codewords, starting in code set A. Characters that
        ''' do not fit are cut; the rest is padded.
        ''' </summary>
        Private Function EncodeText(ByVal text As String, ByVal capacity As Integer) As List(Of Integer)
            Dim codes As New List(Of Integer)
            For Each c As Char In If(text, "")
                codes.Add(If(AscW(c) > 255, AscW("?"c), AscW(c)))
            Next

            Dim result As New List(Of Integer)(capacity)
            Dim current As Integer = SetA
            Dim position As Integer = 0
            Do While position < codes.Count
                Dim group As New List(Of Integer)
                Dim used As Integer = 1
                Dim nextSet As Integer = current
                Dim code As Integer = codes(position)

                If RunLength(codes, position, -1, 9) = 9 Then
                    ' Nine digits as a numeric shift and a 30-bit number.
                    Dim number As Integer = 0
                    For k As Integer = 0 To 8
                        number = number * 10 + codes(position + k) - 48
                    Next
                    group.Add(NumericShift)
                    For k As Integer = 4 To 0 Step -1
                        group.Add((number >> (6 * k)) And 63)
                    Next
                    used = 9
                ElseIf SetValues(current, code) >= 0 Then
                    group.Add(SetValues(current, code))
                Else
                    Dim target As Integer = SetA
                    Do While SetValues(target, code) < 0
                        target += 1
                    Loop
                    Dim run As Integer = RunLength(codes, position, target, 4)
                    If current = SetB AndAlso target = SetA Then
                        If run = 4 Then
                            group.Add(63) ' latch A
                            nextSet = SetA
                        Else
                            ' Shift, 2-shift or 3-shift A for the run.
                            group.Add(If(run = 1, 59, 54 + run))
                            used = run
                        End If
                    ElseIf current = SetA AndAlso target = SetB Then
                        group.Add(If(run >= 2, 63, 59)) ' latch B for a run, else shift B
                        If run >= 2 Then nextSet = SetB
                    ElseIf target <= SetB Then
                        ' Latch out of a locked set C, D or E.
                        group.Add(If(target = SetA, 58, 63))
                        nextSet = target
                    Else
                        ' Shift to C, D or E (60, 61, 62 in every set); the same value again locks in.
                        group.Add(58 + target)
                        If run = 4 Then
                            group.Add(58 + target)
                            nextSet = target
                        End If
                    End If
                    For k As Integer = 0 To used - 1
                        group.Add(SetValues(target, codes(position + k)))
                    Next
                End If

                If result.Count + group.Count > capacity Then Exit Do
                result.AddRange(group)
                current = nextSet
                position += used
            Loop

            ' Sets C and D have no pad: latch back to A first.
            If result.Count < capacity AndAlso current > SetB AndAlso current < SetE Then
                result.Add(58)
                current = SetA
            End If
            Do While result.Count < capacity
                result.Add(If(current = SetE, 28, PadValue))
            Loop
            Return result
        End Function

        ''' <summary>How many characters from position on, at most limit, are in the set (-1: digits).</summary>
        Private Function RunLength(ByVal codes As List(Of Integer), ByVal position As Integer, ByVal codeSet As Integer, ByVal limit As Integer) As Integer
            Dim count As Integer = 0
            Do While count < limit AndAlso position + count < codes.Count
                Dim code As Integer = codes(position + count)
                Dim inSet As Boolean = If(codeSet < 0, code >= 48 AndAlso code <= 57, SetValues(codeSet, code) >= 0)
                If Not inSet Then Exit Do
                count += 1
            Loop
            Return count
        End Function

        ''' <summary>
        ''' Appends Reed-Solomon check codewords to the block words(first), words(first + stride), ...
        ''' of dataCount codewords, placing them at the same stride right after it.
        ''' </summary>
        Private Sub AddCheckWords(ByVal words As Integer(), ByVal first As Integer, ByVal stride As Integer, ByVal dataCount As Integer, ByVal checkCount As Integer)
            ' Generator polynomial with roots a^1 .. a^checkCount; generator(k) is the x^k coefficient.
            Dim generator(checkCount) As Integer
            generator(0) = 1
            For root As Integer = 1 To checkCount
                For k As Integer = root To 1 Step -1
                    generator(k) = generator(k - 1) Xor GfMultiply(generator(k), GfExp(root))
                Next
                generator(0) = GfMultiply(generator(0), GfExp(root))
            Next

            ' Polynomial division; remainder(k) is the x^k coefficient.
            Dim remainder(checkCount - 1) As Integer
            For i As Integer = 0 To dataCount - 1
                Dim feedback As Integer = words(first + i * stride) Xor remainder(checkCount - 1)
                For k As Integer = checkCount - 1 To 1 Step -1
                    remainder(k) = remainder(k - 1) Xor GfMultiply(feedback, generator(k))
                Next
                remainder(0) = GfMultiply(feedback, generator(0))
            Next
            For j As Integer = 0 To checkCount - 1
                words(first + (dataCount + j) * stride) = remainder(checkCount - 1 - j)
            Next
        End Sub

        Private Function GfMultiply(ByVal a As Integer, ByVal b As Integer) As Integer
            If a = 0 OrElse b = 0 Then Return 0
            Return GfExp((GfLog(a) + GfLog(b)) Mod 63)
        End Function

        Private Function BuildGfExp() As Integer()
            Dim table(62) As Integer
            Dim x As Integer = 1
            For i As Integer = 0 To 62
                table(i) = x
                x = (x << 1) Xor If(x >= 32, &H43, 0)
            Next
            Return table
        End Function

        Private Function BuildGfLog() As Integer()
            Dim table(63) As Integer
            For i As Integer = 0 To 62
                table(GfExp(i)) = i
            Next
            Return table
        End Function

        ''' <summary>Places the 144 codewords and the orientation modules on the grid.</summary>
        Private Function PlaceModules(ByVal words As Integer()) As Boolean(,)
            Dim grid(32, 29) As Boolean

            ' Primary message round the bullseye.
            For bit As Integer = 0 To CentreBits.Length - 1
                grid(CentreBits(bit) \ 100, CentreBits(bit) Mod 100) = IsSet(words, bit)
            Next
            For k As Integer = 0 To CentreBlocks.Length - 1
                PlaceBlock(grid, CentreBlocks(k) \ 100, CentreBlocks(k) Mod 100, words(9 + k))
            Next

            ' Secondary codewords 20..135: eleven bands of three rows, snaking left to right and back,
            ' one codeword per column pair, leaving out the centre.
            Dim index As Integer = 20
            For band As Integer = 0 To 10
                For k As Integer = 0 To 13
                    Dim pair As Integer = If(band Mod 2 = 0, k, 13 - k)
                    Dim inCentre As Boolean =
                        ((band = 3 OrElse band = 7) AndAlso pair >= 4 AndAlso pair <= 10) OrElse
                        (band >= 4 AndAlso band <= 6 AndAlso pair >= 3 AndAlso pair <= 10)
                    If Not inCentre Then
                        PlaceBlock(grid, band * 3, pair * 2, words(index))
                        index += 1
                    End If
                Next
            Next

            ' Codewords 136..143 down the two right-hand columns (odd rows have no column 29).
            Dim nextBit As Integer = 136 * 6
            For row As Integer = 1 To 32
                If row Mod 2 = 0 Then
                    grid(row, 29) = IsSet(words, nextBit)
                    nextBit += 1
                End If
                grid(row, 28) = IsSet(words, nextBit)
                nextBit += 1
            Next

            For Each cell As Integer In DarkModules
                grid(cell \ 100, cell Mod 100) = True
            Next
            Return grid
        End Function

        ''' <summary>Puts a codeword in a 2 x 3 block, most significant bit at the top right.</summary>
        Private Sub PlaceBlock(ByVal grid As Boolean(,), ByVal row As Integer, ByVal column As Integer, ByVal word As Integer)
            For j As Integer = 0 To 5
                grid(row + j \ 2, column + 1 - j Mod 2) = ((word >> (5 - j)) And 1) = 1
            Next
        End Sub

        ''' <summary>Bit number bit of the codeword stream, six bits a codeword, most significant first.</summary>
        Private Function IsSet(ByVal words As Integer(), ByVal bit As Integer) As Boolean
            Return ((words(bit \ 6) >> (5 - bit Mod 6)) And 1) = 1
        End Function

        ''' <summary>
        ''' Code sets A..E after the standard's table: for each set, the character codes (hex) of
        ''' values 0, 1, 2, ... in order; "xx-yy" is a run, "-" a value that is no character
        ''' (ECI, NS, pad). Values past each list are shifts, latches and lock-ins.
        ''' </summary>
        Private Function BuildSetValues() As Integer(,)
            Dim specs As String() = {
                "0D 41-5A - 1C-1E - 20 - 22-3A",
                "60 61-7A - 1C-1E - 7B - 7D-7F 3B-3F 5B-5F 20 2C 2E 2F 3A 40 21 7C",
                "C0-DA - 1C-1E - DB-DF AA AC B1-B3 B5 B9 BA BC-BE 80-89 - 20",
                "E0-FA - 1C-1E - FB-FF A1 A8 AB AF B0 B4 B7 B8 BB BF 8A-94 - 20",
                "00-1A - - - 1B - 1C-1F 9F A0 A2-A7 A9 AD AE B6 95-9E - 20"}
            Dim table(4, 255) As Integer
            For codeSet As Integer = 0 To 4
                For code As Integer = 0 To 255
                    table(codeSet, code) = -1
                Next
                Dim value As Integer = 0
                For Each token As String In specs(codeSet).Split(" "c)
                    If token = "-" Then
                        value += 1
                    Else
                        Dim low As Integer = Convert.ToInt32(token.Substring(0, 2), 16)
                        Dim high As Integer = Convert.ToInt32(token.Substring(token.Length - 2), 16)
                        For code As Integer = low To high
                            table(codeSet, code) = value
                            value += 1
                        Next
                    End If
                Next
            Next
            Return table
        End Function

    End Module

End Namespace
