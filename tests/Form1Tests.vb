' One class, so that xunit runs the forms one after another.
Public Class Form1Tests
    Implements IDisposable
    Const Offset As Integer = 772714
    ''' <summary>
    ''' xunit builds a new instance for each test, so this count starts at zero in every test and
    ''' the asserts can compare against 1, 2 and 3.
    ''' </summary>
    Private DialogsClosed As Integer
    Private ReadOnly TempFiles As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after each test on that test's instance and deletes only the files that test
        ' created.
        TempFiles.ForEach(AddressOf IO.File.Delete)
    End Sub

    ' A file of the game's length filled with &H5A, with player 1 = (255, 0, 0) and player 16 =
    ' (&HAB, &HCD, &HEF) as red, green, blue; extra bytes make it the wrong length.
    Private Function TempExe(Optional extra As Integer = 0) As String
        ' The upper bound is one less than the length, so extra = 1 gives exactly one surplus
        ' byte.
        Dim bytes(3344384 + extra - 1) As Byte
        For i = 0 To bytes.Length - 1
            bytes(i) = &H5A
        Next
        ' Player n's colour starts at Offset + 4 * n, so player 1 uses the bytes at 4 to 6.
        bytes(Offset + 4) = 255 : bytes(Offset + 5) = 0 : bytes(Offset + 6) = 0
        ' 16 * 4 = 64 places player 16 at the last slot used here.
        bytes(Offset + 64) = &HAB : bytes(Offset + 65) = &HCD : bytes(Offset + 66) = &HEF
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, bytes)
        TempFiles.Add(path)
        Return path
    End Function

    ' Closes each open form that isn't Form1 (a MsgBox or the colour dialog) while one is modal.
    Private Function StartDialogCloser() As Timer
        ' A WinForms timer ticks through the UI message loop, which a modal MsgBox or dialog keeps
        ' pumping, so it fires while the test's call is blocked.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' The list is copied first because closing a form removes it
                                    ' from OpenForms during the loop.
                                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If Not TypeOf open Is StarsPalyerColoursChanger.Form1 Then
                                            open.Close()
                                            DialogsClosed += 1
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Return closer
    End Function

    Private Shared Sub ClickLabel(label As Control)
        ' OnClick is protected and Label has no PerformClick, so reflection raises the Click
        ' event.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    Private Shared Sub Load(form As Form, path As String)
        form.Controls("txtFilename").Text = path
        CType(form.Controls("butLoad"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsTheWindowWithItsInstructions()
        Using form As New StarsPalyerColoursChanger.Form1
            form.Show()
            Assert.True(form.Visible)
            Assert.Contains("Load .exe", form.Controls("Label1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsEachPlayersColour()
        Using form As New StarsPalyerColoursChanger.Form1
            form.Show()
            Load(form, TempExe())
            ' The text shows the bytes in reverse order: bytes 255, 0, 0 become "0000FF".
            Assert.Equal("0000FF", form.Controls("txtPlayer1").Text)
            Assert.Equal("EFCDAB", form.Controls("txtPlayer16").Text)
            Dim fore = form.Controls("lblPlayer1").ForeColor
            Assert.Equal({255, 0, 0}, {CInt(fore.R), CInt(fore.G), CInt(fore.B)})
            Assert.False(form.Controls("butLoad").Enabled)
            Assert.True(form.Controls("butSave").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClickOnPlayer5ChangesItsColourAndSaveWritesIt()
        Dim path = TempExe()
        Using form As New StarsPalyerColoursChanger.Form1, closer = StartDialogCloser()
            form.Show()
            Load(form, path)
            form.Controls("txtPlayer5").Text = "CCBBAA"
            ClickLabel(form.Controls("lblPlayer5"))
            ' The one closed form is the colour dialog, so the hex typed before the click stays in
            ' place.
            Assert.Equal(1, DialogsClosed)
            Assert.Equal("CCBBAA", form.Controls("txtPlayer5").Text)
            ' The first pair in "CCBBAA" is blue, so ForeColor.B is &HCC.
            Assert.Equal(&HCC, CInt(form.Controls("lblPlayer5").ForeColor.B))
            CType(form.Controls("butSave"), Button).PerformClick()
        End Using
        Dim saved = IO.File.ReadAllBytes(path)
        Assert.Equal(3344384, saved.Length)
        ' Player 5 is at Offset + 20, and "CCBBAA" is written as AA BB CC, with the fourth byte
        ' still &H5A.
        Assert.Equal({&HAA, &HBB, &HCC, &H5A}, saved.Skip(Offset + 20).Take(4).Select(Function(b) CInt(b)).ToArray())
        ' Player 4's bytes just before player 5 must be untouched.
        Assert.Equal({&H5A, &H5A, &H5A}, saved.Skip(Offset + 16).Take(3).Select(Function(b) CInt(b)).ToArray())
    End Sub

    <Fact>
    Public Sub MistakesShowAMessageAndChangeNothing()
        Using form As New StarsPalyerColoursChanger.Form1, closer = StartDialogCloser()
            form.Show()
            ' Clicking before any load gives a message, and the default "FFFFFF" stays.
            ClickLabel(form.Controls("lblPlayer1"))
            Assert.Equal(1, DialogsClosed)
            Assert.Equal("FFFFFF", form.Controls("txtPlayer1").Text)

            ' A folder that does not exist makes the load fail with the second message.
            Load(form, IO.Path.Combine(IO.Path.GetTempPath(), "no such folder", "none.exe"))
            Assert.Equal(2, DialogsClosed)
            Assert.False(form.Controls("butSave").Enabled)

            Dim wrongLength = TempExe(1)
            Load(form, wrongLength)
            Assert.Equal(3, DialogsClosed)
            ' Opening the file for writing succeeds only if no handle left open by the failed load
            ' denies write sharing.
            IO.File.OpenWrite(wrongLength).Dispose()
            Assert.False(form.Controls("butSave").Enabled)
            Assert.Equal("FFFFFF", form.Controls("txtPlayer1").Text)
        End Using
    End Sub
End Class
