Imports System.Drawing
Imports System.Resources
Imports System.Threading
Imports System.Windows.Forms
Imports TerningKast
Imports Xunit

' Mono's Windows Forms breaks when two tests drive forms at once; the tests of one class run one by one.
Public Class DieTests

    ''' <summary>
    ''' Runs the program's entry point on a background thread; an Application.Idle handler grabs the
    ''' first open window, records its title and "Kast" control, then closes it so the message loop
    ''' and entry point return.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTerningkastWindowAndEndsWhenItCloses()
        ' Written by the program thread and read only after Join.
        Dim title As String = Nothing
        Dim form As Form = Nothing
        Dim button As Control = Nothing
        Dim program As New Thread(
            Sub()
                AddHandler Application.Idle,
                    Sub()
                        ' Idle fires repeatedly, so the form check keeps the capture to one time,
                        ' and the count check waits for the window to open.
                        If form IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                        form = Application.OpenForms(0)
                        title = form.Text
                        button = form.Controls("Kast")
                        form.Close()
                    End Sub
                GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
            End Sub)
        ' A background thread cannot keep the test process alive if the window never closes.
        program.IsBackground = True
        program.Start()

        Assert.True(program.Join(TimeSpan.FromSeconds(60)), "the program did not end after its window closed")
        Assert.IsType(Of Form1)(form)
        Assert.Equal("Terningkast", title)
        Assert.IsAssignableFrom(Of Button)(button)
        Assert.Equal("Kast", button.Text)
    End Sub

    <Fact>
    Public Sub LoadSeedsRndAndKastShowsOnlyTheSixFacesAndEachOfThem()
        Dim resources As New ResourceManager("TerningKast.Resources", GetType(Form1).Assembly)
        ' The shown face is recognised by image size, and IndexOf's -1 makes face 0, which fails
        ' the range check.
        Dim faces = Enumerable.Range(1, 6).Select(Function(n) CType(resources.GetObject("_" & n), Bitmap).Size).ToList()
        Dim seen As New HashSet(Of Integer)
        ' Rnd(-1) restarts a repeatable sequence; showing the form must reseed it so the next
        ' value differs.
        Rnd(-1)
        Dim unseeded = Rnd()
        Rnd(-1)
        Using form As New Form1()
            form.Show()
            Assert.NotEqual(unseeded, Rnd())
            Dim kast = CType(form.Controls("Kast"), Button)
            Dim picture = CType(form.Controls("PictureBox1"), PictureBox)
            ' With 300 rolls, a missing face points to the code, not to chance.
            For roll = 1 To 300
                kast.PerformClick()
                Dim face = faces.IndexOf(picture.Image.Size) + 1
                Assert.InRange(face, 1, 6)
                seen.Add(face)
            Next
        End Using
        Assert.Equal(6, seen.Count)
    End Sub
End Class
