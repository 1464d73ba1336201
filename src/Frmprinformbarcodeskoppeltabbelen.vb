''' <summary>
''' Builds a printable barcode sheet at run time: on load it reads one lookup table and adds a code
''' label, a barcode picture and a description label for each row, stacked in columns down the tall
''' form.
''' </summary>
Public Class Frmprinformbarcodeskoppeltabbelen
    ''' <summary>
    ''' Picks the table to lay out: 1 for plot/section, 2 for work type, 3 for crate. Load reads it,
    ''' so it must be set before the form is first shown; any other value leaves only the title
    ''' label.
    ''' </summary>
    Public koppeltabel As Integer
    ''' <summary>
    ''' Runs once when the form first loads. Each branch uses the same pattern and its own column
    ''' offsets.
    ''' </summary>
    Private Sub Frmprinformbarcodeskoppeltabbelen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aantal, locatiex As Integer
        Dim rw As DataRow
        Dim lbl As Label
        Dim PIC As PictureBox
        Dim lblomschrijving As Label
        Dim locatiey As Integer
        ' Running count of rows placed so far; the column breaks below compare against it.
        aantal = 0
        ' Every branch writes the sheet title into Label1 and starts at the top of the first
        ' column before looping.
        Select Case koppeltabel
            Case 1
                Me.Label1.Text = "Barcodes Perceel/afdeling"
                ' Each item occupies a 90-pixel band starting at this y; the first column's left
                ' edge is at x = 1.
                locatiey = 20
                locatiex = 1
                ' Walks the rows of the plot/section table in the dataset held by
                ' frmkoppeltabelen, so that form's data must already be filled for any items to
                ' appear.
                For Each rw In frmkoppeltabelen.PlukscanDataSet.tabPerc_afd
                    lbl = New Label()
                    PIC = New PictureBox()
                    lblomschrijving = New Label()
                    ' Counted before placement, so the first row gives aantal = 1 and the tenth
                    ' gives aantal = 10.
                    aantal = aantal + 1

                    lbl.Visible = True
                    ' The code label sits 50 pixels right of the column edge at the top of the
                    ' band; for the first row that is (51, 20).
                    lbl.Location = New Point(locatiex + 50, locatiey)
                    lbl.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lbl)

                    ' The label shows the raw Percafd_ID value; the same value selects the barcode
                    ' image below.
                    lbl.Text = rw("Percafd_ID")
                    PIC.Visible = True
                    ' The picture sits 23 pixels below the code label at the column edge, so the
                    ' first one is at (1, 43).
                    PIC.Location = New Point(locatiex, locatiey + 23)
                    ' Maps each known ID to its embedded barcode image resource. An ID with no
                    ' matching Case leaves the picture box without an image, while its code and
                    ' description labels are still shown.
                    Select Case rw("Percafd_ID")
                        Case "P01"
                            PIC.Image = My.Resources.Resourceplukscan.P01
                        Case "P02"
                            PIC.Image = My.Resources.Resourceplukscan.P02
                        Case "P03"
                            PIC.Image = My.Resources.Resourceplukscan.P03
                        Case "P04"
                            PIC.Image = My.Resources.Resourceplukscan.P04
                        Case "P05"
                            PIC.Image = My.Resources.Resourceplukscan.P05
                        Case "P06"
                            PIC.Image = My.Resources.Resourceplukscan.P06
                        Case "P07"
                            PIC.Image = My.Resources.Resourceplukscan.P07
                        Case "P08"
                            PIC.Image = My.Resources.Resourceplukscan.P08
                        Case "P09"
                            PIC.Image = My.Resources.Resourceplukscan.P09
                        Case "P10"
                            PIC.Image = My.Resources.Resourceplukscan.P10
                        Case "P11"
                            PIC.Image = My.Resources.Resourceplukscan.P11
                        Case "P12"
                            PIC.Image = My.Resources.Resourceplukscan.P12
                        Case "P13"
                            PIC.Image = My.Resources.Resourceplukscan.P13
                        Case "P14"
                            PIC.Image = My.Resources.Resourceplukscan.P14
                        Case "P15"
                            PIC.Image = My.Resources.Resourceplukscan.P15
                        Case "P16"
                            PIC.Image = My.Resources.Resourceplukscan.P16
                        Case "P17"
                            PIC.Image = My.Resources.Resourceplukscan.P17
                        Case "P18"
                            PIC.Image = My.Resources.Resourceplukscan.P18
                        Case "P19"
                            PIC.Image = My.Resources.Resourceplukscan.P19
                        Case "P20"
                            PIC.Image = My.Resources.Resourceplukscan.P20
                        Case "P21"
                            PIC.Image = My.Resources.Resourceplukscan.P21
                        Case "P22"
                            PIC.Image = My.Resources.Resourceplukscan.P22
                        Case "P23"
                            PIC.Image = My.Resources.Resourceplukscan.P23
                        Case "P24"
                            PIC.Image = My.Resources.Resourceplukscan.P24
                        Case "P25"
                            PIC.Image = My.Resources.Resourceplukscan.P25
                        Case "P26"
                            PIC.Image = My.Resources.Resourceplukscan.P26
                        Case "P27"
                            PIC.Image = My.Resources.Resourceplukscan.P27
                        Case "P28"
                            PIC.Image = My.Resources.Resourceplukscan.P28
                        Case "P29"
                            PIC.Image = My.Resources.Resourceplukscan.P29
                        Case "P30"
                            PIC.Image = My.Resources.Resourceplukscan.P30
                    End Select


                    ' The picture box is fixed at 200 by 40 pixels, so with column edges at 1, 205
                    ' and 415 the pictures in neighbouring columns do not overlap.
                    Me.Controls.Add(PIC)
                    PIC.Width = 200
                    PIC.Height = 40
                    lblomschrijving.Visible = True
                    ' The description goes 60 pixels below the top of the band, under the 40-pixel
                    ' barcode that starts at +23; the first one lands at (51, 80).
                    lblomschrijving.Location = New Point(locatiex + 50, locatiey + 60)
                    lblomschrijving.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lblomschrijving)
                    ' A null description is shown as empty text, because converting DBNull to a
                    ' string would throw.
                    If rw.IsNull("omschrijving") = True Then
                        lblomschrijving.Text = ""
                    Else
                        lblomschrijving.Text = rw("omschrijving")
                    End If
                    ' Moves to the next band: the first column holds y = 20, 110, …, 830 for rows
                    ' 1 to 10.
                    locatiey = locatiey + 90
                    ' After the tenth row the next item starts a new column at the top, so row 11
                    ' has its code label at (255, 20).
                    If aantal = 10 Then
                        locatiey = 20
                        locatiex = 205
                    End If
                    ' After the twentieth row a third column begins at x = 415, so row 21 has its
                    ' code label at (465, 20).
                    If aantal = 20 Then
                        locatiey = 20
                        locatiex = 415
                    End If
                Next
            ' Work-type sheet: the same per-row layout, but the code and description labels sit 55
            ' pixels right of the column edge and there are only two columns.
            Case 2
                Me.Label1.Text = "Barcodes Werk"
                locatiey = 20
                locatiex = 1
                ' Reads the work table from the same dataset; Werk_ID supplies both the label text
                ' and the image choice.
                For Each rw In frmkoppeltabelen.PlukscanDataSet.tabwerk
                    lbl = New Label()
                    PIC = New PictureBox()
                    lblomschrijving = New Label()
                    aantal = aantal + 1


                    lbl.Visible = True
                    ' For the first row this puts the code label at (56, 20) and the picture at
                    ' (1, 43).
                    lbl.Location = New Point(locatiex + 55, locatiey)
                    lbl.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lbl)

                    lbl.Text = rw("Werk_ID")
                    PIC.Visible = True
                    PIC.Location = New Point(locatiex, locatiey + 23)
                    ' Work IDs select their own embedded barcode images; unmatched IDs leave the
                    ' picture empty.
                    Select Case rw("Werk_ID")
                        Case "W01"
                            PIC.Image = My.Resources.Resourceplukscan.W01
                        Case "W02"
                            PIC.Image = My.Resources.Resourceplukscan.W02
                        Case "W03"
                            PIC.Image = My.Resources.Resourceplukscan.W03
                        Case "W04"
                            PIC.Image = My.Resources.Resourceplukscan.W04
                        Case "W05"
                            PIC.Image = My.Resources.Resourceplukscan.W05
                        Case "W06"
                            PIC.Image = My.Resources.Resourceplukscan.W06
                        Case "W07"
                            PIC.Image = My.Resources.Resourceplukscan.W07
                        Case "W08"
                            PIC.Image = My.Resources.Resourceplukscan.W08
                        Case "W09"
                            PIC.Image = My.Resources.Resourceplukscan.W09
                        Case "W10"
                            PIC.Image = My.Resources.Resourceplukscan.W10
                        Case "W11"
                            PIC.Image = My.Resources.Resourceplukscan.W11
                        Case "W12"
                            PIC.Image = My.Resources.Resourceplukscan.W12
                        Case "W13"
                            PIC.Image = My.Resources.Resourceplukscan.W13
                        Case "W14"
                            PIC.Image = My.Resources.Resourceplukscan.W14
                        Case "W15"
                            PIC.Image = My.Resources.Resourceplukscan.W15
                        Case "W16"
                            PIC.Image = My.Resources.Resourceplukscan.W16
                        Case "W17"
                            PIC.Image = My.Resources.Resourceplukscan.W17
                        Case "W18"
                            PIC.Image = My.Resources.Resourceplukscan.W18
                        Case "W19"
                            PIC.Image = My.Resources.Resourceplukscan.W19
                        Case "W20"
                            PIC.Image = My.Resources.Resourceplukscan.W20
                    End Select


                    Me.Controls.Add(PIC)
                    PIC.Width = 200
                    PIC.Height = 40
                    lblomschrijving.Visible = True
                    ' The description is 62 pixels below the band top here, 2 pixels lower than on
                    ' the plot/section sheet.
                    lblomschrijving.Location = New Point(locatiex + 55, locatiey + 62)
                    lblomschrijving.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lblomschrijving)
                    ' This table's description column is named "werk omschrijving", with a space,
                    ' unlike the other two tables.
                    If rw.IsNull("werk omschrijving") = True Then
                        lblomschrijving.Text = ""
                    Else
                        lblomschrijving.Text = rw("werk omschrijving")
                    End If
                    locatiey = locatiey + 90
                    ' Only one column break exists here: after row 10 the layout jumps to x = 400,
                    ' so row 11's code label is at (455, 20). Later rows keep stepping down in
                    ' that column.
                    If aantal = 10 Then
                        locatiey = 20
                        locatiex = 400
                    End If
                Next
            ' Crate sheet: same layout as the work sheet, but with a 50-pixel label offset and a
            ' first column starting at x = 5.
            Case 3
                Me.Label1.Text = " Barcodes Fust"
                locatiey = 20
                ' A first column at x = 5 places the first code label at (55, 20) and the first
                ' picture at (5, 43).
                locatiex = 5

                ' Crate rows come from the same dataset's crate table; Fust_ID drives both the
                ' label text and the image.
                For Each rw In frmkoppeltabelen.PlukscanDataSet.tabfust
                    lbl = New Label()
                    PIC = New PictureBox()
                    lblomschrijving = New Label()

                    aantal = aantal + 1

                    lbl.Visible = True
                    lbl.Location = New Point(locatiex + 50, locatiey)
                    lbl.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lbl)

                    lbl.Text = rw("Fust_ID")
                    PIC.Visible = True
                    PIC.Location = New Point(locatiex, locatiey + 23)
                    ' Crate IDs map to their embedded barcode images in the same way; unmatched
                    ' IDs leave the picture empty.
                    Select Case rw("Fust_ID")
                        Case "F01"
                            PIC.Image = My.Resources.Resourceplukscan.F01
                        Case "F02"
                            PIC.Image = My.Resources.Resourceplukscan.F02
                        Case "F03"
                            PIC.Image = My.Resources.Resourceplukscan.F03
                        Case "F04"
                            PIC.Image = My.Resources.Resourceplukscan.F04
                        Case "F05"
                            PIC.Image = My.Resources.Resourceplukscan.F05
                        Case "F06"
                            PIC.Image = My.Resources.Resourceplukscan.F06
                        Case "F07"
                            PIC.Image = My.Resources.Resourceplukscan.F07
                        Case "F08"
                            PIC.Image = My.Resources.Resourceplukscan.F08
                        Case "F09"
                            PIC.Image = My.Resources.Resourceplukscan.F09
                        Case "F10"
                            PIC.Image = My.Resources.Resourceplukscan.F10
                        Case "F11"
                            PIC.Image = My.Resources.Resourceplukscan.F11
                        Case "F12"
                            PIC.Image = My.Resources.Resourceplukscan.F12
                        Case "F13"
                            PIC.Image = My.Resources.Resourceplukscan.F13
                        Case "F14"
                            PIC.Image = My.Resources.Resourceplukscan.F14
                        Case "F15"
                            PIC.Image = My.Resources.Resourceplukscan.F15
                        Case "F16"
                            PIC.Image = My.Resources.Resourceplukscan.F16
                        Case "F17"
                            PIC.Image = My.Resources.Resourceplukscan.F17
                        Case "F18"
                            PIC.Image = My.Resources.Resourceplukscan.F18
                        Case "F19"
                            PIC.Image = My.Resources.Resourceplukscan.F19
                        Case "F20"
                            PIC.Image = My.Resources.Resourceplukscan.F20
                    End Select


                    Me.Controls.Add(PIC)
                    PIC.Width = 200
                    PIC.Height = 40
                    lblomschrijving.Visible = True
                    lblomschrijving.Location = New Point(locatiex + 50, locatiey + 62)
                    lblomschrijving.TextAlign = ContentAlignment.MiddleCenter
                    Me.Controls.Add(lblomschrijving)
                    If rw.IsNull("omschrijving") = True Then
                        lblomschrijving.Text = ""
                    Else
                        lblomschrijving.Text = rw("omschrijving")
                    End If
                    locatiey = locatiey + 90
                    ' As on the work sheet, the switch to x = 400 happens once, after the tenth
                    ' crate row.
                    If aantal = 10 Then
                        locatiey = 20
                        locatiex = 400
                    End If
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Sends the whole form, with the controls built in Load, to PrintForm1. The designer sets that
    ''' component's print action to PrintToPrinter and gives it stored printer settings.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PrintForm1.Print()

    End Sub
End Class
