' Keeps per-track stagger inputs as six-field rows (name, comments, radius, inside tire
' circumference, track width, banking) in StaggerData.csv and computes rear tire stagger from
' them. Saving rewrites the file without rows that carry the current track name, appends the new
' row, then reloads the combo box. Reloading refills the inputs from the last row and
' recalculates. Selecting a track rereads the file up to the chosen index, so it relies on the
' items being added in file row order.
Imports Microsoft.VisualBasic.FileIO

Public Class frmStaggerCalc
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim sLine As String


        If My.Computer.FileSystem.FileExists("StaggerData.csv") Then

            ' If file exists, remove any records of the same track name
            Dim OtherTracks As String = Nothing

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("StaggerData.csv")

                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim sCurrentRow() As String

                While Not MyReader.EndOfData
                    Try
                        sCurrentRow = MyReader.ReadFields()
                        ' Saved names have their commas stripped, so the typed name is stripped
                        ' the same way before comparing; the comparison is case-sensitive.
                        If String.Compare(sCurrentRow(0), Replace(cbFileNames.Text, ",", "")) <> 0 Then
                            ' Only the first six fields of each kept row are written back.
                            OtherTracks = OtherTracks & sCurrentRow(0) & ", " & sCurrentRow(1) & ", " & sCurrentRow(2) & ", " _
                                & sCurrentRow(3) & ", " & sCurrentRow(4) & ", " & sCurrentRow(5) & vbCr & vbLf
                        End If

                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        ' Leaving here skips both the rewrite and the append, so nothing is saved.
                        MsgBox("Invalid File. Fix StaggerData.csv or delete to start over.")
                        Exit Sub
                    End Try
                End While
            End Using

            ' Overwrites the file with only the other tracks, so the row appended below replaces
            ' any old one and ends up last.
            My.Computer.FileSystem.WriteAllText("StaggerData.csv", OtherTracks, False)

        End If


        ' Remove all commas from comments string
        cbFileNames.Text = Replace(cbFileNames.Text, ",", "")
        ' A comma is the field delimiter, so one left in any value would shift every following
        ' field in the row.
        tbComments.Text = Replace(tbComments.Text, ",", "")
        ' A line break would end the row early, so the comment's lines are joined with spaces.
        tbComments.Text = Join(tbComments.Lines, " ")

        sLine = cbFileNames.Text & ", " & tbComments.Text & ", " & tbRadius.Text & ", " & tbTireCirc.Text _
            & ", " & tbTrackWidth.Text & ", " & tbBanking.Text & vbCr & vbLf

        My.Computer.FileSystem.WriteAllText("StaggerData.csv", sLine, True)

        ' The saved row is now last in the file, so the reload shows it again.
        populateComboBox()


    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        calculateStagger()

    End Sub

    Private Sub frmStaggerCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        populateComboBox()

    End Sub


    Private Sub populateComboBox()
        If My.Computer.FileSystem.FileExists("StaggerData.csv") Then
            ' initialize combobox with track names list from StaggerData file

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("StaggerData.csv")

                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                Dim sCurrentRow() As String
                ' Items are added in file order, so an item's index equals its row index, which
                ' the selection handler depends on.
                cbFileNames.Items.Clear()
                While Not MyReader.EndOfData
                    Try
                        sCurrentRow = MyReader.ReadFields()
                        cbFileNames.Items.Add(sCurrentRow(0))
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Invalid File")
                        ' After a malformed line, sCurrentRow still holds the last good row.
                        Exit While
                    End Try
                End While

                ' After the loop this is the last row read, so the newest saved track is shown; an
                ' empty file leaves the inputs unchanged.
                If Not sCurrentRow Is Nothing Then
                    cbFileNames.Text = sCurrentRow(0)
                    tbComments.Text = sCurrentRow(1)
                    tbRadius.Text = sCurrentRow(2)
                    tbTireCirc.Text = sCurrentRow(3)
                    tbTrackWidth.Text = sCurrentRow(4)
                    tbBanking.Text = sCurrentRow(5)
                End If

            End Using

            calculateStagger()

        End If
    End Sub

    Private Sub calculateStagger()

        Dim TurningRadius, TrackWidth, TireCircInside, TrackBanking, RearWidth, RadiusRear, Stagger As Double

        ' Val reads a leading number, and text without one gives 0.
        TurningRadius = Val(tbRadius.Text)
        TireCircInside = Val(tbTireCirc.Text)
        TrackWidth = Val(tbTrackWidth.Text)
        TrackBanking = Val(tbBanking.Text)

        'RearWidth = Adjusted rear track width after banking

        RearWidth = TrackWidth * Math.Cos(TrackBanking * Math.PI / 180)

        ' Example: radius 100, width 60 and banking 0 give RearWidth 60 and RadiusRear 105. An
        ' inside circumference of 80 then gives a stagger of 80*105/100-80 = 4 and an outside
        ' circumference of 84.
        RadiusRear = TurningRadius + (RearWidth / 12)

        ' calculate stagger
        Stagger = ((TireCircInside * RadiusRear) / TurningRadius) - TireCircInside

        ' Return calculated values
        tbStagger.Text = Format(Stagger, "#.0#")
        tbTireCircOutside.Text = Format(TireCircInside + Stagger, "#.0#")

    End Sub

    Private Sub cbFileNames_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbFileNames.SelectionChangeCommitted

        ' Using cbFileNames.SelectedIndex, read the csv file to the correct row and populate
        ' the input values

        Dim sCurrentRow() As String

        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser("StaggerData.csv")

            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")

            ' Reads SelectedIndex+1 rows, so the last row read is the selected track's.
            For i As Integer = 0 To cbFileNames.SelectedIndex
                sCurrentRow = MyReader.ReadFields()
            Next

        End Using

        tbComments.Text = sCurrentRow(1)
        tbRadius.Text = sCurrentRow(2)
        tbTireCirc.Text = sCurrentRow(3)
        tbTrackWidth.Text = sCurrentRow(4)
        tbBanking.Text = sCurrentRow(5)
        calculateStagger()

    End Sub


End Class
