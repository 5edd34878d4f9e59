' Loads fourteen text files from the application's folder when the form opens and shows each one
' in its own list box, one line per item. Form1_Load reads aa.txt, aa2.txt and a1.txt to a12.txt
' in that order. Each file's bytes are converted to UTF-16, decoded and split into lines in a
' String array field, and each array fills one list box. Double-clicking a list box shows its
' selected line in a message box. Button1 calls Show on d.
Imports System.Text
Imports System.Globalization


Public Class Form1
    ''' <summary>
    ''' Each array holds the lines of one file, filled in Form1_Load. The files map to the arrays
    ''' and list boxes in declaration order: aa.txt to mohammad and ListBox1, aa2.txt to fatemeh and
    ''' ListBox2, then a1.txt to a12.txt go to ali through mahdi and ListBox3 through ListBox14. For
    ''' example, a5.txt goes to bager and ListBox7.
    ''' </summary>
    Dim mohammad(), fatemeh(), ali(), hasan(), hosein(), sajad(), bager(), sadegh(), kazem(), reza(), tagi(), nagi(), hasan2(), mahdi() As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the Persian (fa-IR) keyboard layout as the application's input language, so typing
        ' in this form uses that layout.
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New CultureInfo("fa-IR"))
        ' Paths are built from the folder the application runs from, not from the current
        ' directory. ReadAllBytes throws if a file is missing, and the files and list boxes after
        ' it in this method are then not loaded.
        Dim wholeFileBytes() As Byte = System.IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\aa.txt")
        ' This one decoder is reused for every file. It reads the same little-endian UTF-16 that
        ' Encoding.Unicode produces in the Convert calls.
        Dim unicode As New UnicodeEncoding()
        Dim unicodeBytes() As Byte

        ' The raw bytes are read as Encoding.Default and re-encoded as UTF-16, so the text is
        ' decoded with the system's default encoding and not a fixed one. A file saved in a
        ' different encoding would show garbled characters.
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        ' Splitting on CRLF gives one item per line of the file. The line break that ends the last
        ' line is trimmed first, so it adds no blank item; an empty file gives one blank item.
        mohammad = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        ' The same read, convert and split steps repeat for each remaining file. Only
        ' wholeFileBytes and unicodeBytes are reused, so each array keeps its own lines.
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\aa2.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        fatemeh = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a1.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        ali = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a2.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        hasan = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a3.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        hosein = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a4.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        sajad = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a5.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        bager = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a6.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        sadegh = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a7.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        kazem = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a8.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        reza = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a9.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        tagi = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a10.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        nagi = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a11.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        hasan2 = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        wholeFileBytes = IO.File.ReadAllBytes(My.Application.Info.DirectoryPath & "\a12.txt")
        unicodeBytes = System.Text.Encoding.Convert(Encoding.Default, Encoding.Unicode, wholeFileBytes)
        mahdi = Split(unicode.GetString(unicodeBytes).TrimEnd(vbLf).TrimEnd(vbCr), vbCrLf)
        ' Items.Add appends, so line i of the file lands at index i of the list box, as long as
        ' the box starts empty. The same holds for each loop below.
        For i As Integer = 0 To mohammad.Length - 1
            ListBox1.Items.Add(mohammad(i))
        Next
        For i As Integer = 0 To fatemeh.Length - 1
            ListBox2.Items.Add(fatemeh(i))
        Next
        For i As Integer = 0 To ali.Length - 1
            ListBox3.Items.Add(ali(i))
        Next
        For i As Integer = 0 To hasan.Length - 1
            ListBox4.Items.Add(hasan(i))
        Next
        For i As Integer = 0 To hosein.Length - 1
            ListBox5.Items.Add(hosein(i))
        Next
        For i As Integer = 0 To sajad.Length - 1
            ListBox6.Items.Add(sajad(i))
        Next
        For i As Integer = 0 To bager.Length - 1
            ListBox7.Items.Add(bager(i))
        Next
        For i As Integer = 0 To sadegh.Length - 1
            ListBox8.Items.Add(sadegh(i))
        Next
        For i As Integer = 0 To kazem.Length - 1
            ListBox9.Items.Add(kazem(i))
        Next
        For i As Integer = 0 To reza.Length - 1
            ListBox10.Items.Add(reza(i))
        Next
        For i As Integer = 0 To tagi.Length - 1
            ListBox11.Items.Add(tagi(i))
        Next
        For i As Integer = 0 To nagi.Length - 1
            ListBox12.Items.Add(nagi(i))
        Next
        For i As Integer = 0 To hasan2.Length - 1
            ListBox13.Items.Add(hasan2(i))
        Next
        For i As Integer = 0 To mahdi.Length - 1
            ListBox14.Items.Add(mahdi(i))
        Next

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' A double-click selects the item under the pointer before this event fires, so the box shows
    ''' that item's line.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        MsgBox(ListBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Each list box has a handler of the same shape, joined to it by its own Handles clause. A new
    ''' list box needs its own handler in this form to show its lines.
    ''' </summary>
    Private Sub ListBox2_DoubleClick(sender As Object, e As EventArgs) Handles ListBox2.DoubleClick
        MsgBox(ListBox2.SelectedItem)

    End Sub

    Private Sub ListBox3_DoubleClick(sender As Object, e As EventArgs) Handles ListBox3.DoubleClick
        MsgBox(ListBox3.SelectedItem)

    End Sub

    Private Sub ListBox4_DoubleClick(sender As Object, e As EventArgs) Handles ListBox4.DoubleClick
        MsgBox(ListBox4.SelectedItem)

    End Sub

    Private Sub ListBox5_DoubleClick(sender As Object, e As EventArgs) Handles ListBox5.DoubleClick
        MsgBox(ListBox5.SelectedItem)

    End Sub

    Private Sub ListBox6_DoubleClick(sender As Object, e As EventArgs) Handles ListBox6.DoubleClick
        MsgBox(ListBox6.SelectedItem)
    End Sub

    Private Sub ListBox7_DoubleClick(sender As Object, e As EventArgs) Handles ListBox7.DoubleClick
        MsgBox(ListBox7.SelectedItem)
    End Sub

    Private Sub ListBox8_DoubleClick(sender As Object, e As EventArgs) Handles ListBox8.DoubleClick
        MsgBox(ListBox8.SelectedItem)
    End Sub

    Private Sub ListBox9_DoubleClick(sender As Object, e As EventArgs) Handles ListBox9.DoubleClick
        MsgBox(ListBox9.SelectedItem)
    End Sub

    Private Sub ListBox10_DoubleClick(sender As Object, e As EventArgs) Handles ListBox10.DoubleClick
        MsgBox(ListBox10.SelectedItem)
    End Sub

    Private Sub ListBox11_DoubleClick(sender As Object, e As EventArgs) Handles ListBox11.DoubleClick
        MsgBox(ListBox11.SelectedItem)
    End Sub

    Private Sub ListBox12_DoubleClick(sender As Object, e As EventArgs) Handles ListBox12.DoubleClick
        MsgBox(ListBox12.SelectedItem)
    End Sub

    Private Sub ListBox13_DoubleClick(sender As Object, e As EventArgs) Handles ListBox13.DoubleClick
        MsgBox(ListBox13.SelectedItem)
    End Sub

    ''' <summary>
    ''' MsgBox is given the item object itself. The box shows its text, which is the line string
    ''' added in Form1_Load.
    ''' </summary>
    Private Sub ListBox14_DoubleClick(sender As Object, e As EventArgs) Handles ListBox14.DoubleClick
        MsgBox(ListBox14.SelectedItem)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to Button1's Click event, so d.Show() runs on each
    ''' click.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        d.Show()

    End Sub
End Class
