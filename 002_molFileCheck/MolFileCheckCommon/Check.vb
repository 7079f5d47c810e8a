Imports System.Globalization
Imports System.IO
Imports System.Text

''' <summary>
''' molファイル（MDL V2000）の形式チェックと InChI 変換。
''' </summary>
Public Class Check

    ''' <summary>
    ''' 元素記号（D、T を含む）
    ''' </summary>
    Private Shared ReadOnly ELEMENTS As New HashSet(Of String)((
        "H He Li Be B C N O F Ne Na Mg Al Si P S Cl Ar K Ca Sc Ti V Cr Mn Fe Co Ni Cu Zn Ga Ge As Se Br Kr " &
        "Rb Sr Y Zr Nb Mo Tc Ru Rh Pd Ag Cd In Sn Sb Te I Xe Cs Ba La Ce Pr Nd Pm Sm Eu Gd Tb Dy Ho Er Tm Yb Lu " &
        "Hf Ta W Re Os Ir Pt Au Hg Tl Pb Bi Po At Rn Fr Ra Ac Th Pa U Np Pu Am Cm Bk Cf Es Fm Md No Lr " &
        "Rf Db Sg Bh Hs Mt Ds Rg Cn Nh Fl Mc Lv Ts Og D T").Split(" "c))

    ''' <summary>
    ''' InChI を出力するプログラム（Open Babel）
    ''' </summary>
    Private Const INCHI_PROGRAM As String = "obabel"

    ''' <summary>
    ''' molファイルの形式チェック
    ''' </summary>
    ''' <param name="molFilePath">molファイル</param>
    ''' <param name="errorMessage">メッセージの出力先</param>
    ''' <param name="drawableCheck">True のとき、描画できない構造（座標がすべて0）を警告する</param>
    ''' <returns>False：形式エラー。True でメッセージがあれば警告</returns>
    Public Function MolFileStyleCheck(molFilePath As String, errorMessage As StringBuilder, drawableCheck As Boolean) As Boolean
        ' Reads the whole file at once, so a missing or unreadable path throws out of this method
        ' instead of adding a message.
        Dim lines() As String = File.ReadAllLines(molFilePath)
        ' ヘッダー3行とカウント行
        If lines.Length < 4 Then
            ' Fewer than four lines means the three header lines and the counts line are not all
            ' there.
            errorMessage.AppendLine(Messages.MESSAGES("CGE010"))
            Return False
        End If
        Dim counts As String = lines(3)
        ' A counts line that mentions V3000 anywhere is refused before any field is parsed.
        If counts.Contains("V3000") Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE019"))
            Return False
        End If
        Dim atomCount, bondCount As Integer
        ' The first two 3-character fields are the atom and bond counts; Integer.TryParse accepts
        ' the leading spaces, so "  5  4  0" gives 5 atoms and 4 bonds.
        If counts.Length < 6 OrElse Not Integer.TryParse(counts.Substring(0, 3), atomCount) OrElse
            Not Integer.TryParse(counts.Substring(3, 3), bondCount) Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE011"))
            Return False
        End If

        ' 原子行は結合行か M 行が現れるまで、結合行はその後に続く行
        Dim atomEnd As Integer = 4
        ' The atom block is found by scanning, not from atomCount: it ends at the first line that
        ' IsBondLine accepts or that starts with "M  ". Atom lines begin with blanks in their
        ' first three columns, which fail the integer test.
        While atomEnd < lines.Length AndAlso Not IsBondLine(lines(atomEnd)) AndAlso Not lines(atomEnd).StartsWith("M  ")
            atomEnd += 1
        End While
        Dim bondEnd As Integer = atomEnd
        ' Bond lines are the unbroken run of bond-shaped lines straight after the atom block.
        While bondEnd < lines.Length AndAlso IsBondLine(lines(bondEnd))
            bondEnd += 1
        End While
        ' The declared counts must equal the scanned block sizes; for example, counts of 5 and 4
        ' with only 4 atom lines found fails, and the message shows the declared 5 and 4.
        If atomEnd - 4 <> atomCount OrElse bondEnd - atomEnd <> bondCount Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE012").Replace("%1", atomCount.ToString).Replace("%2", bondCount.ToString))
            Return False
        End If

        ' Errors on atom and bond lines are collected instead of returning at the first one, so
        ' every bad line gets its own message.
        Dim result As Boolean = True
        Dim allZero As Boolean = True
        For i As Integer = 4 To atomEnd - 1
            ' Padding to 34 characters keeps the coordinate and symbol substrings from throwing on
            ' short lines; the symbol sits at offsets 31 to 33.
            Dim line As String = lines(i).PadRight(34)
            Dim coordinate As Double
            For Each start As Integer In {0, 10, 20}
                ' InvariantCulture makes "." the decimal point whatever the machine's locale;
                ' after the first bad field the rest of that line's coordinates are skipped, so
                ' each line gives at most one CGE014.
                If Not Double.TryParse(line.Substring(start, 10), NumberStyles.Float, CultureInfo.InvariantCulture, coordinate) Then
                    ' i + 1 turns the zero-based index into the file's 1-based line number.
                    errorMessage.AppendLine(Messages.MESSAGES("CGE014").Replace("%1", (i + 1).ToString))
                    result = False
                    Exit For
                End If
                If coordinate <> 0 Then allZero = False
            Next
            ' The lookup is case-sensitive: "Cl" passes, "CL" does not.
            If Not ELEMENTS.Contains(line.Substring(31, 3).Trim) Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE013").Replace("%1", (i + 1).ToString))
                result = False
            End If
        Next
        For i As Integer = atomEnd To bondEnd - 1
            Dim line As String = lines(i)
            ' Parse cannot fail here, because IsBondLine already parsed these same three fields.
            Dim atom1 As Integer = Integer.Parse(line.Substring(0, 3))
            Dim atom2 As Integer = Integer.Parse(line.Substring(3, 3))
            Dim bondType As Integer = Integer.Parse(line.Substring(6, 3))
            ' Atom numbers in a bond are 1-based and must fall within 1 to atomCount.
            If atom1 < 1 OrElse atom1 > atomCount OrElse atom2 < 1 OrElse atom2 > atomCount Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE015").Replace("%1", (i + 1).ToString))
                result = False
            End If
            If bondType < 1 OrElse bondType > 8 Then
                errorMessage.AppendLine(Messages.MESSAGES("CGE016").Replace("%1", (i + 1).ToString))
                result = False
            End If
        Next
        ' "M  END" is looked for only after the bond block, and trailing spaces are ignored.
        If Not lines.Skip(bondEnd).Any(Function(l) l.TrimEnd = "M  END") Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE017"))
            result = False
        End If

        ' The all-zero warning is added only when there are no errors, and it still returns True,
        ' so callers tell a warning apart by a non-empty message.
        If result AndAlso drawableCheck AndAlso allZero Then
            errorMessage.AppendLine(Messages.MESSAGES("CGW001"))
        End If
        Return result
    End Function

    ''' <summary>
    ''' 結合行（先頭3項目が3桁ずつの整数）か
    ''' </summary>
    Private Shared Function IsBondLine(line As String) As Boolean
        Dim value As Integer
        ' AndAlso stops at the length test, so a line shorter than 9 characters never reaches
        ' Substring.
        Return line.Length >= 9 AndAlso Integer.TryParse(line.Substring(0, 3), value) AndAlso
            Integer.TryParse(line.Substring(3, 3), value) AndAlso Integer.TryParse(line.Substring(6, 3), value)
    End Function

    ''' <summary>
    ''' molファイルを標準 InChI に変換する
    ''' </summary>
    ''' <param name="molFilePath">molファイル</param>
    ''' <param name="inchi">変換した InChI</param>
    ''' <param name="errorMessage">メッセージの出力先</param>
    ''' <returns>False：変換できない</returns>
    Public Function MolFileChengeInChI(molFilePath As String, ByRef inchi As String, errorMessage As StringBuilder) As Boolean
        ' The path is wrapped in quotes so that spaces in it reach obabel as one argument.
        Dim startInfo As New ProcessStartInfo(INCHI_PROGRAM, "-imol """ & molFilePath & """ -oinchi") With {
            .CreateNoWindow = True,
            .UseShellExecute = False,
            .RedirectStandardOutput = True,
            .RedirectStandardError = True}
        Dim output As String
        Dim errorOutput As String
        Using p As Process = Process.Start(startInfo)
            ' Standard error is drained asynchronously while standard output is read, so a full
            ' error pipe cannot block the child while this side waits on output.
            Dim errorTask = p.StandardError.ReadToEndAsync()
            output = p.StandardOutput.ReadToEnd()
            errorOutput = errorTask.Result
            p.WaitForExit()
        End Using

        ' Only standard output is used: the first line starting with "InChI=" after trimming,
        ' which also drops any CR left by the LF split.
        Dim result As String = output.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
            Select(Function(l) l.Trim).FirstOrDefault(Function(l) l.StartsWith("InChI="))
        If result Is Nothing Then
            errorMessage.AppendLine(Messages.MESSAGES("CGE018").Replace("%1", errorOutput.Trim))
            Return False
        End If
        ' On failure inchi is left as the caller passed it.
        inchi = result
        Return True
    End Function

End Class
