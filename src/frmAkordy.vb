' Shows guitar chord diagrams: at load, chord names and per-string numbers are read from
' akordy.txt into the combo box and the Akordy table, so that item n of the list matches row n of
' the table. Choosing an item draws that row by placing and showing finger, mute and barre
' pictures over the strings picture. CtiSoubor must fill the table before the first selection,
' because Kresli only reads it.
Imports Microsoft.VisualBasic.FileIO

Public Class frmAkordy
    Private Akord(6) As Integer
    ''' <summary>
    ''' Holds up to 1001 chords of up to seven numbers each, and each accepted line fills row iRadka
    ''' from column 0.
    ''' </summary>
    Private Akordy(1000, 6) As Integer
    Private Prst(6) As PictureBox
    Private Nic(6) As PictureBox
    Private Sub frmAkordy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Prst(0) = picPrst0
        Prst(1) = picPrst1
        Prst(2) = picPrst2
        Prst(3) = picPrst3
        Prst(4) = picPrst4
        Prst(5) = picPrst5
        ' These pictures are parented to picStruny, so the Left and Top values that Kresli sets
        ' are measured within the strings picture.
        picNic0.Parent = picStruny
        picNic1.Parent = picStruny
        picNic2.Parent = picStruny
        picNic3.Parent = picStruny
        picNic4.Parent = picStruny
        picNic5.Parent = picStruny
        picBare.Parent = picStruny
        Nic(0) = picNic0
        Nic(1) = picNic1
        Nic(2) = picNic2
        Nic(3) = picNic3
        Nic(4) = picNic4
        Nic(5) = picNic5
        CtiSoubor()
        ' Setting the index raises SelectedIndexChanged, which draws the first chord, so at least
        ' one chord must have been read.
        cboAkordy.SelectedIndex = 0
    End Sub

    Private Sub Kresli(idx As Integer)
        Dim i, iPrst, iNic As Integer
        ' Everything is hidden first so that no marker from the previous chord stays on screen.
        picBare.Visible = False
        For i = 0 To 5
            Prst(i).Visible = False
            Nic(i).Visible = False
        Next
        Akord(0) = Akordy(idx, 0)
        Akord(1) = Akordy(idx, 1)
        Akord(2) = Akordy(idx, 2)
        Akord(3) = Akordy(idx, 3)
        Akord(4) = Akordy(idx, 4)
        Akord(5) = Akordy(idx, 5)
        iPrst = 0
        iNic = 0
        ' The value 0 shows nothing, a negative value puts the barre at fret -value, and 99 puts a
        ' mute marker above string i. Any other value places the next free finger picture, so 3 on
        ' string 2 gives Left 133 and Top 160.
        For i = 0 To 5
            If Akord(i) = 0 Then
                Prst(iPrst).Visible = False
            ElseIf Akord(i) < 0 Then
                picBare.Left = 33
                picBare.Top = 50 * Math.Abs(Akord(i)) + 10
                picBare.Visible = True
            ElseIf Akord(i) = 99 Then 'Nic
                Nic(iNic).Left = 50 * i + 33
                Nic(iNic).Top = 60
                Nic(iNic).Visible = True
                iNic = iNic + 1
            Else
                Prst(iPrst).Left = 50 * i + 33
                Prst(iPrst).Top = 50 * Akord(i) + 10
                Prst(iPrst).Visible = True
                iPrst = iPrst + 1
            End If
        Next
    End Sub
    Private Sub CtiSoubor()
        Using parser As New TextFieldParser(Application.StartupPath & "\akordy.txt")
            Dim parts As String()
            Dim idx, iRadka, iRadkaSouboru As Integer

            parser.TextFieldType = FieldType.Delimited
            parser.SetDelimiters({","})
            iRadka = 0
            While parser.EndOfData = False
                Try
                    ' This is read before ReadFields, which moves LineNumber on.
                    iRadkaSouboru = parser.LineNumber
                    parts = parser.ReadFields()
                    idx = 0
                    For Each str As String In parts
                        If idx = 0 Then cboAkordy.Items.Add(str) Else Akordy(iRadka, idx - 1) = CInt(str)
                        idx = idx + 1
                    Next
                    iRadka = iRadka + 1
                Catch ex As MalformedLineException
                    MsgBox("Line " & ex.LineNumber & " is not valid and will be skipped.")
                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException OrElse TypeOf ex Is IndexOutOfRangeException
                    ' A value is not a number, or there are more than the row holds: take the name out again.
                    cboAkordy.Items.RemoveAt(iRadka)
                    MsgBox("Line " & iRadkaSouboru & " is not valid and will be skipped.")
                End Try
            End While
            ' The count in the title is iRadka, which counts only the accepted lines.
            Text = "Akordy (" & iRadka & ")"
        End Using
    End Sub

    Private Sub cboAkordy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAkordy.SelectedIndexChanged
        With cboAkordy
            Call Kresli(.SelectedIndex)
        End With
    End Sub
End Class
