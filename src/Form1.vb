''' <summary>
''' Lets the user view and change sixteen player colours stored as 3-byte red, green and blue runs
''' inside an executable file. The load button reads the whole file into FileBytes, fills each
''' txtPlayerN box with a 6-digit hex value and tints each lblPlayerN label. Clicking a label parses
''' that box's hex back into an integer and passes it to SetColour, which opens a colour dialog and
''' writes the chosen bytes into the buffer. The save button then writes the whole buffer back to
''' the same path. Colour edits need a prior load, since the buffer and ExeLoaded are only set
''' there.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Whole-file image; player N's colour sits at offset 772714 + N*4, so player 1 uses bytes
    ''' 772718 to 772720 in R, G, B order.
    ''' </summary>
    Dim FileBytes As Byte()
    ''' <summary>
    ''' Set only after a successful load, and it gates SetColour.
    ''' </summary>
    Dim ExeLoaded As Boolean = False
    Private Sub butLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLoad.Click
        ' Err1$ is reassigned before each stage, so the handler reports the last stage reached.
        On Error GoTo Err1
        Dim Err1$ = "Error when trying to open Stars executable"
        Dim fs As New System.IO.FileStream(txtFilename.Text, System.IO.FileMode.Open, System.IO.FileAccess.Read)
        ' Only a file of exactly this length is accepted, because the colour offsets are fixed.
        If fs.Length = 3344384 Then
            ' The upper bound is length minus one, so the array holds exactly fs.Length bytes.
            ReDim FileBytes(fs.Length - 1)
            Err1$ = "Error when reading Stars Executable"
            fs.Read(FileBytes, 0, fs.Length)
            fs.Close()
            ' Player numbers 1 to 16 must match the txtPlayerN and lblPlayerN control names.
            For count% = 1 To 16
                Err1$ = "Error getting colour for player" & count%
                Dim Colour As Long
                Dim newColour As String
                ' works out the original colour
                Colour = FileBytes(772714 + count% * 4) + FileBytes((772714 + count% * 4) + 1) * 256 + FileBytes((772714 + count% * 4) + 2) * 65536
                'shows the original colour in the textbox
                newColour = "000000" & Hex$(Colour)
                ' Hex$ drops leading zeros, so the value is padded and its last six characters
                ' kept. For example, R=&HFF with G=B=0 gives "0000FF", which reads as
                ' blue-green-red.
                Me.Controls("txtPlayer" & count%).Text = newColour.Substring(newColour.Length - 6)
                ' The label shows the colour directly from the three stored bytes.
                Me.Controls("lblPlayer" & count%).ForeColor = System.Drawing.Color.FromArgb(FileBytes(772714 + count% * 4), FileBytes((772714 + count% * 4) + 1), FileBytes((772714 + count% * 4) + 2))
            Next
            ' Disabling load prevents a second read over an edited buffer; saving becomes possible
            ' only now.
            ExeLoaded = True
            butLoad.Enabled = False
            butSave.Enabled = True
        Else
            fs.Close()
            MsgBox("Error: Stars 2.6JRC4 is 3,344,384 in length")
        End If
        Exit Sub
Err1:
        ' fs is still Nothing if opening the file failed.
        If fs IsNot Nothing Then fs.Close()
        MsgBox(Err1$)
    End Sub
    ''' <summary>
    ''' Colour is the packed value R + G*256 + B*65536 parsed from the text box and is used only as
    ''' the dialog's starting colour.
    ''' </summary>
    Private Sub SetColour(ByVal Colour As Integer, ByVal PlayerNo As Integer)
        If ExeLoaded Then
            Dim oColourDialog As New System.Windows.Forms.ColorDialog
            Dim newColour As String

            'colour for the initial colour menu
            oColourDialog.Color = Color.FromArgb(0, Colour And 255, Int(Colour / 256) And 255, Int(Colour / 65536) And 255)

            ' The dialog's return value is not checked; whatever Color it holds afterwards is
            ' used.
            oColourDialog.ShowDialog()
            ' The colour is repacked in the same byte order as on load, so the hex text stays
            ' consistent with the stored bytes.
            Colour = oColourDialog.Color.R + (oColourDialog.Color.G * 256) + (oColourDialog.Color.B * 65536)

            'updates the bytes stored 
            FileBytes(772714 + PlayerNo * 4) = oColourDialog.Color.R
            ' The three bytes are written only to the in-memory buffer; the file changes only when
            ' saved.
            FileBytes((772714 + PlayerNo * 4) + 1) = oColourDialog.Color.G
            FileBytes((772714 + PlayerNo * 4) + 2) = oColourDialog.Color.B

            ' and display the text version in the text boxes
            newColour = "000000" & Hex$(Colour)
            ' Same padding as on load, keeping six hex digits.
            Me.Controls("txtPlayer" & PlayerNo).Text = newColour.Substring(newColour.Length - 6)
            Me.Controls("lblPlayer" & PlayerNo).ForeColor = oColourDialog.Color
        Else
            ' Shown whenever a label is clicked before a file is loaded.
            MsgBox("You must load the stars 2.6jrc4 executable first")
        End If
    End Sub

    Private Sub lblPlayer1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer1.Click
        ' The box's text is read back as hex, for example "0000FF" gives 255, which is red 255 in
        ' the packed form. The other fifteen handlers differ only in the player number.
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 1).Text)
        SetColour(Colour, 1)
    End Sub
    Private Sub lblPlayer2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer2.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 2).Text)
        SetColour(Colour, 2)
    End Sub
    Private Sub lblPlayer3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer3.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 3).Text)
        SetColour(Colour, 3)
    End Sub
    Private Sub lblPlayer4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer4.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 4).Text)
        SetColour(Colour, 4)
    End Sub
    Private Sub lblPlayer5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer5.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 5).Text)
        SetColour(Colour, 5)
    End Sub
    Private Sub lblPlayer6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer6.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 6).Text)
        SetColour(Colour, 6)
    End Sub
    Private Sub lblPlayer7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer7.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 7).Text)
        SetColour(Colour, 7)
    End Sub
    Private Sub lblPlayer8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer8.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 8).Text)
        SetColour(Colour, 8)
    End Sub
    Private Sub lblPlayer9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer9.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 9).Text)
        SetColour(Colour, 9)
    End Sub
    Private Sub lblPlayer10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer10.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 10).Text)
        SetColour(Colour, 10)
    End Sub
    Private Sub lblPlayer11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer11.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 11).Text)
        SetColour(Colour, 11)
    End Sub

    Private Sub lblPlayer12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer12.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 12).Text)
        SetColour(Colour, 12)
    End Sub
    Private Sub lblPlayer13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer13.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 13).Text)
        SetColour(Colour, 13)
    End Sub
    Private Sub lblPlayer14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer14.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 14).Text)
        SetColour(Colour, 14)
    End Sub
    Private Sub lblPlayer15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer15.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 15).Text)
        SetColour(Colour, 15)
    End Sub
    Private Sub lblPlayer16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPlayer16.Click
        Dim Colour As Integer = Val("&h" & Me.Controls("txtPlayer" & 16).Text)
        SetColour(Colour, 16)
    End Sub
    Private Sub butSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSave.Click
        ' FileMode.Create truncates and rewrites the file at the current path, writing the whole
        ' buffer including unchanged bytes.
        Dim fs As New System.IO.FileStream(txtFilename.Text, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        fs.Write(FileBytes, 0, FileBytes.Length)
        fs.Close()
        Beep()
    End Sub
End Class
