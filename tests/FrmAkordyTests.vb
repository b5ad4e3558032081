''' <summary>
''' Tests that the chord window loads chord lines from a text file, lists the valid ones in its
''' combo box and places finger markers for the chosen chord. Each test writes the file through Open
''' before building the form, then checks control visibility and exact positions through Find,
''' AssertShown and AssertHidden.
''' </summary>
Public Class FrmAkordyTests
    ' Writes the chord file where the program reads it and opens the window as the program does.
    Private Shared Function Open(ParamArray lines As String()) As Form
        File.WriteAllLines(Path.Combine(Application.StartupPath, "akordy.txt"), lines)
        Dim form As New frmAkordy()
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' Controls.Find searches child controls recursively, and indexing the first match throws
        ' when no control has that name.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub AssertShown(form As Form, name As String, left As Integer, top As Integer)
        Dim pic = Find(Of PictureBox)(form, name)
        Assert.True(pic.Visible, name & " is hidden")
        Assert.Equal(New Point(left, top), pic.Location)
    End Sub

    Private Shared Sub AssertHidden(form As Form, ParamArray names As String())
        For Each name In names
            Assert.False(Find(Of PictureBox)(form, name).Visible, name & " is shown")
        Next
    End Sub

    <Fact>
    Public Sub StartReadsTheChordsAndDrawsTheFirst()
        Using form = Open("C,99,3,2,0,1,0", "Em,0,2,2,0,0,0")
            Assert.Equal("Akordy (2)", form.Text)
            Dim combo = Find(Of ComboBox)(form, "cboAkordy")
            Assert.Equal({"C", "Em"}, combo.Items.Cast(Of String)())
            ' Expected positions follow x = 33 + 50 × string index and y = 60 + 50 × (fret − 1):
            ' the 3 on string 1 gives (83, 160), and the 99 on string 0 gives a picNic marker at x
            ' 33.
            AssertShown(form, "picNic0", 33, 60)
            AssertShown(form, "picPrst0", 83, 160)
            AssertShown(form, "picPrst1", 133, 110)
            AssertShown(form, "picPrst2", 233, 60)
            AssertHidden(form, "picPrst3", "picNic1", "picBare")
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAChordHidesTheLastAndDrawsIt()
        Using form = Open("D,99,99,0,2,3,2", "Bm,99,-2,4,4,3,-2", "Em,0,2,2,0,0,0")
            Dim combo = Find(Of ComboBox)(form, "cboAkordy")
            combo.SelectedIndex = 1
            ' Bm's −2 values are expected to draw one picBare at fret 2 (y 110), so only its three
            ' positive frets use picPrst0 to picPrst2.
            AssertShown(form, "picBare", 33, 110)
            AssertShown(form, "picNic0", 33, 60)
            AssertShown(form, "picPrst0", 133, 210)
            AssertShown(form, "picPrst1", 183, 210)
            AssertShown(form, "picPrst2", 233, 160)
            AssertHidden(form, "picNic1", "picPrst3")
            combo.SelectedIndex = 2
            AssertShown(form, "picPrst0", 83, 110)
            AssertShown(form, "picPrst1", 133, 110)
            ' Em needs fewer markers than Bm, so the extra markers from the previous chord must be
            ' hidden.
            AssertHidden(form, "picBare", "picNic0", "picPrst2")
        End Using
    End Sub

    <Fact>
    Public Sub AMalformedLineIsSkippedAndTheChordsAfterItKeepTheirRows()
        ' MsgBox is modal: close it from its own message loop.
        Dim closer As New Timer() With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' ToArray copies OpenForms first because closing a form
                                    ' changes that collection during the loop.
                                    For Each shown In Application.OpenForms.Cast(Of Form)().ToArray()
                                        If Not TypeOf shown Is frmAkordy Then shown.Close()
                                    Next
                                End Sub
        closer.Start()
        ' The quoted line, the eight-field line with a trailing comma and the nine-field line are
        ' all expected to be rejected, leaving only C and Em.
        Using form = Open("C,99,3,2,0,1,0", """Bad""x,0,0", "D,99,99,0,2,3,2,", "G,3,2,0,0,0,3,3,3", "Em,0,2,2,0,0,0")
            closer.Dispose()
            Assert.Equal("Akordy (2)", form.Text)
            Dim combo = Find(Of ComboBox)(form, "cboAkordy")
            Assert.Equal({"C", "Em"}, combo.Items.Cast(Of String)())
            combo.SelectedIndex = 1
            AssertShown(form, "picPrst0", 83, 110)
            AssertShown(form, "picPrst1", 133, 110)
            AssertHidden(form, "picNic0", "picPrst2")
        End Using
    End Sub
End Class
