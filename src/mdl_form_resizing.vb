''' <summary>
''' Lays out frm_Main as a grid of 78 equally sized card PictureBoxes scaled to the form's current
''' size, and places frm_reading, frm_options, panel_main_control and the top buttons around that
''' grid. resize_form runs the whole process. It snapshots the form size into module fields, derives
''' cardW and cardH, and calls set_frmMain_card_sizes. It then computes the column and row offsets
''' and calls set_frmMain_card_positions, which reads those shared fields. Rows one and two hold
''' eleven cards and rows three to six hold fourteen, which leaves the top-right block free for the
''' control panel.
''' </summary>
Module mdl_form_resizing

    ' Module variables
    Private frmW As Integer = 0         ' Current frmMain width in pixels
    ''' <summary>
    ''' Snapshot taken at the start of each resize_form call; the card size formulas read only these
    ''' cached values, not the live form.
    ''' </summary>
    Private frmH As Integer = 0         ' Current frmMain height in pixels
    ''' <summary>
    ''' Vspc and Hspc enter both the card size formulas and every row and column step, so changing
    ''' either one resizes every card as well as moving it.
    ''' </summary>
    Private Vspc As Integer = 5         ' Vertical spacing between cards in pixels
    Private Hspc As Integer = 5         ' Horizontal spacing between cards in pixels
    ''' <summary>
    ''' cardW and cardH stay zero until resize_form first runs, so calling set_frmMain_card_sizes on
    ''' its own before that gives every card a zero width and height.
    ''' </summary>
    Private cardW As Integer = 0        ' Card picture width in pixels
    Private cardH As Integer = 0        ' Card picture height in pixels

    ' Card column x positions
    Dim col1, col2, col3, col4 As Integer
    ''' <summary>
    ''' Module-level so that resize_form can compute them and set_frmMain_card_positions can read
    ''' them without parameters; they hold whatever the last resize_form call left.
    ''' </summary>
    Dim col5, col6, col7, col8 As Integer
    Dim col9, col10, col11 As Integer
    Dim col12, col13, col14 As Integer
    ' Card row y positions
    Dim Row1, Row2, Row3 As Integer
    ''' <summary>
    ''' Row1 to Row6 are top edges; each one is the previous row plus one card height plus Vspc.
    ''' </summary>
    Dim Row4, Row5, Row6 As Integer
    ''' <summary>
    ''' Counted twice in the layout: it is subtracted from the form height before cardH is computed,
    ''' and Row1 starts at top_boundary + Vspc.
    ''' </summary>
    Dim top_boundary As Integer = 30            ' Space in pixels above the highest card row

    ''' <summary>
    ''' Recomputes the whole layout from frm_Main's current size. The order matters: cardW and cardH
    ''' must exist before the sizes are applied and before the col and Row chains are built, and
    ''' those chains must be complete before set_frmMain_card_positions and the panel, button and
    ''' options placement read them.
    ''' </summary>
    Public Sub resize_form()
        Dim w As Integer
        Dim h As Integer

        ' The form is hidden first so that all controls move while it is invisible; it is shown
        ' again at the end only when is_init_phase is false.
        With frm_Main
            ' Set control visibility
            .Hide()

            frmW = .Width       ' width in pixels
            frmH = .Height      ' height in pixels

            ' Set initial forms positions
            If screen_height <= 768 Then
                ' reading form top-left corner
                frm_reading.Top = 0
                ' On screens 768 pixels tall or less, frm_reading is pinned to the top-left corner
                ' instead of being placed from the bottom edge.
                frm_reading.Left = 0

            Else
                ' reading form bottom-left corner
                frm_reading.Top = screen_height - frm_reading.Height - 20
                ' Places the bottom of frm_reading 20 pixels above screen_height, with a 20-pixel
                ' left margin. For example, with screen_height 1080 and a 400-pixel form, Top is
                ' 1080 - 400 - 20 = 660.
                frm_reading.Left = 20
            End If

            ' Calculate the card picture sizes (width and height in pixels)
            cardW = Math.Floor((frmW - ((Hspc * 16))) / 14)
            ' cardW splits the width left after 16 gaps of Hspc across 14 columns. For example,
            ' with frmW 1366 the result is Floor((1366 - 80) / 14) = Floor(91.86) = 91. For cardH,
            ' Floor applies to the numerator and the division by 6 yields a Double that the
            ' Integer assignment rounds to the nearest value. For example, with frmH 768 the
            ' result is (768 - 30 - 60) / 6 = 113.
            cardH = Math.Floor((frmH - top_boundary - (Vspc * 12))) / 6

            ' Set card picture sizes
            set_frmMain_card_sizes()

            ' Set card x-axis spacing
            col1 = Hspc
            ' Each column's left edge is the previous edge plus one card width plus one gap. With
            ' cardW 91 and Hspc 5, col1 = 5, col2 = 101 and col14 = 5 + 13 × 96 = 1253, so the
            ' last card ends at 1344.
            col2 = col1 + cardW + Hspc
            col3 = col2 + cardW + Hspc
            col4 = col3 + cardW + Hspc
            col5 = col4 + cardW + Hspc
            col6 = col5 + cardW + Hspc
            col7 = col6 + cardW + Hspc
            col8 = col7 + cardW + Hspc
            col9 = col8 + cardW + Hspc
            col10 = col9 + cardW + Hspc
            col11 = col10 + cardW + Hspc
            col12 = col11 + cardW + Hspc
            col13 = col12 + cardW + Hspc
            col14 = col13 + cardW + Hspc

            ' Set card y-axis spacing
            Row1 = top_boundary + Vspc
            ' With cardH 113 and Vspc 5, Row1 = 35, Row2 = 153, Row3 = 271 and Row6 = 625, so the
            ' bottom card ends at 738.
            Row2 = Row1 + cardH + Vspc
            Row3 = Row2 + cardH + Vspc
            Row4 = Row3 + cardH + Vspc
            Row5 = Row4 + cardH + Vspc
            Row6 = Row5 + cardH + Vspc

            ' Set card positions
            set_frmMain_card_positions()

            ' Set main control panel position
            w = col13 + (cardW / 2) - (.panel_main_control.Width / 2)
            ' w centres the panel on the middle of the column 13 card. h centres it vertically
            ' between the form top and one gap above Row3, the space that rows one and two leave
            ' empty to the right of column 11. For example, with Row3 271 and a 200-pixel panel, h
            ' = (271 - 5 - 200) / 2 = 33.
            h = (Row3 - Vspc - .panel_main_control.Height) / 2
            .panel_main_control.Left = w
            .panel_main_control.Top = h

            ' Set options button position and help button placement
            .btn_options.Left = col11 + cardW - .btn_options.Width
            ' btn_options ends flush with the right edge of the column 11 cards, and btn_help sits
            ' directly to its left; btn_options must be placed first because btn_help reads its
            ' new Left.
            .btn_help.Left = .btn_options.Left - .btn_help.Width
            ' Stretches txt_user_msg to stop one Hspc short of btn_help, so it depends on btn_help
            ' being placed on the line above.
            .txt_user_msg.Width = .btn_help.Left - (.txt_user_msg.Left + Hspc)

            ' Set Deck and Spread options location accordingly
            frm_options.Top = frm_Main.Top + h
            ' frm_options uses screen coordinates, so the form's own Top and Left are added. Its
            ' Left centres it over the panel: with the panel at 1102 and 200 wide and frm_options
            ' 300 wide, the offset is 1102 - 50 = 1052 from frm_Main.Left.
            frm_options.Left = frm_Main.Left + frm_Main.panel_main_control.Left - CInt((frm_options.Width - frm_Main.panel_main_control.Width) / 2)

            ' Set initial forms positions / reset visibility
            If Not (is_init_phase) Then
                ' Show frmMain
                .Show()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Places every card from the col and Row fields, so it must run after resize_form has built
    ''' them. PictureBox numbers run row by row from left to right: 1–11 and 12–22 use col1 to
    ''' col11, while 23–36, 37–50, 51–64 and 65–78 use col1 to col14.
    ''' </summary>
    Public Sub set_frmMain_card_positions()
        With frm_Main
            ' Columns
            .PictureBox1.Left = col1
            .PictureBox2.Left = col2
            .PictureBox3.Left = col3
            .PictureBox4.Left = col4
            .PictureBox5.Left = col5
            .PictureBox6.Left = col6
            .PictureBox7.Left = col7
            .PictureBox8.Left = col8
            .PictureBox9.Left = col9
            .PictureBox10.Left = col10
            .PictureBox11.Left = col11

            ' Row 1
            .PictureBox1.Top = Row1
            .PictureBox2.Top = Row1
            .PictureBox3.Top = Row1
            .PictureBox4.Top = Row1
            .PictureBox5.Top = Row1
            .PictureBox6.Top = Row1
            .PictureBox7.Top = Row1
            .PictureBox8.Top = Row1
            .PictureBox9.Top = Row1
            .PictureBox10.Top = Row1
            .PictureBox11.Top = Row1

            ' Columns
            .PictureBox12.Left = col1
            .PictureBox13.Left = col2
            .PictureBox14.Left = col3
            .PictureBox15.Left = col4
            .PictureBox16.Left = col5
            .PictureBox17.Left = col6
            .PictureBox18.Left = col7
            .PictureBox19.Left = col8
            .PictureBox20.Left = col9
            .PictureBox21.Left = col10
            .PictureBox22.Left = col11

            ' Row 2
            .PictureBox12.Top = Row2
            .PictureBox13.Top = Row2
            .PictureBox14.Top = Row2
            .PictureBox15.Top = Row2
            .PictureBox16.Top = Row2
            .PictureBox17.Top = Row2
            .PictureBox18.Top = Row2
            .PictureBox19.Top = Row2
            .PictureBox20.Top = Row2
            .PictureBox21.Top = Row2
            .PictureBox22.Top = Row2

            ' Columns
            .PictureBox23.Left = col1
            ' From row three down, the rows extend under the control panel area, so they use the
            ' full fourteen columns.
            .PictureBox24.Left = col2
            .PictureBox25.Left = col3
            .PictureBox26.Left = col4
            .PictureBox27.Left = col5
            .PictureBox28.Left = col6
            .PictureBox29.Left = col7
            .PictureBox30.Left = col8
            .PictureBox31.Left = col9
            .PictureBox32.Left = col10
            .PictureBox33.Left = col11
            .PictureBox34.Left = col12
            .PictureBox35.Left = col13
            .PictureBox36.Left = col14

            ' Row 3
            .PictureBox23.Top = Row3
            .PictureBox24.Top = Row3
            .PictureBox25.Top = Row3
            .PictureBox26.Top = Row3
            .PictureBox27.Top = Row3
            .PictureBox28.Top = Row3
            .PictureBox29.Top = Row3
            .PictureBox30.Top = Row3
            .PictureBox31.Top = Row3
            .PictureBox32.Top = Row3
            .PictureBox33.Top = Row3
            .PictureBox34.Top = Row3
            .PictureBox35.Top = Row3
            .PictureBox36.Top = Row3

            ' Columns
            .PictureBox37.Left = col1
            .PictureBox38.Left = col2
            .PictureBox39.Left = col3
            .PictureBox40.Left = col4
            .PictureBox41.Left = col5
            .PictureBox42.Left = col6
            .PictureBox43.Left = col7
            .PictureBox44.Left = col8
            .PictureBox45.Left = col9
            .PictureBox46.Left = col10
            .PictureBox47.Left = col11
            .PictureBox48.Left = col12
            .PictureBox49.Left = col13
            .PictureBox50.Left = col14

            ' Row 4
            .PictureBox37.Top = Row4
            .PictureBox38.Top = Row4
            .PictureBox39.Top = Row4
            .PictureBox40.Top = Row4
            .PictureBox41.Top = Row4
            .PictureBox42.Top = Row4
            .PictureBox43.Top = Row4
            .PictureBox44.Top = Row4
            .PictureBox45.Top = Row4
            .PictureBox46.Top = Row4
            .PictureBox47.Top = Row4
            .PictureBox48.Top = Row4
            .PictureBox49.Top = Row4
            .PictureBox50.Top = Row4

            ' Columns
            .PictureBox51.Left = col1
            .PictureBox52.Left = col2
            .PictureBox53.Left = col3
            .PictureBox54.Left = col4
            .PictureBox55.Left = col5
            .PictureBox56.Left = col6
            .PictureBox57.Left = col7
            .PictureBox58.Left = col8
            .PictureBox59.Left = col9
            .PictureBox60.Left = col10
            .PictureBox61.Left = col11
            .PictureBox62.Left = col12
            .PictureBox63.Left = col13
            .PictureBox64.Left = col14

            ' Row 5
            .PictureBox51.Top = Row5
            .PictureBox52.Top = Row5
            .PictureBox53.Top = Row5
            .PictureBox54.Top = Row5
            .PictureBox55.Top = Row5
            .PictureBox56.Top = Row5
            .PictureBox57.Top = Row5
            .PictureBox58.Top = Row5
            .PictureBox59.Top = Row5
            .PictureBox60.Top = Row5
            .PictureBox61.Top = Row5
            .PictureBox62.Top = Row5
            .PictureBox63.Top = Row5
            .PictureBox64.Top = Row5

            ' Columns
            .PictureBox65.Left = col1
            .PictureBox66.Left = col2
            .PictureBox67.Left = col3
            .PictureBox68.Left = col4
            .PictureBox69.Left = col5
            .PictureBox70.Left = col6
            .PictureBox71.Left = col7
            .PictureBox72.Left = col8
            .PictureBox73.Left = col9
            .PictureBox74.Left = col10
            .PictureBox75.Left = col11
            .PictureBox76.Left = col12
            .PictureBox77.Left = col13
            .PictureBox78.Left = col14

            ' Row 6
            .PictureBox65.Top = Row6
            .PictureBox66.Top = Row6
            .PictureBox67.Top = Row6
            .PictureBox68.Top = Row6
            .PictureBox69.Top = Row6
            .PictureBox70.Top = Row6
            .PictureBox71.Top = Row6
            .PictureBox72.Top = Row6
            .PictureBox73.Top = Row6
            .PictureBox74.Top = Row6
            .PictureBox75.Top = Row6
            .PictureBox76.Top = Row6
            .PictureBox77.Top = Row6
            .PictureBox78.Top = Row6
        End With
    End Sub

    ''' <summary>
    ''' Gives all 78 cards the same cardW by cardH. Positions play no part here, which is why
    ''' resize_form can call this before the column and row chains exist.
    ''' </summary>
    Public Sub set_frmMain_card_sizes()

        With frm_Main
            ' Row 1
            .PictureBox1.Width = cardW
            ' The widths are set row by row, using the same PictureBox grouping that
            ' set_frmMain_card_positions uses.
            .PictureBox2.Width = cardW
            .PictureBox3.Width = cardW
            .PictureBox4.Width = cardW
            .PictureBox5.Width = cardW
            .PictureBox6.Width = cardW
            .PictureBox7.Width = cardW
            .PictureBox8.Width = cardW
            .PictureBox9.Width = cardW
            .PictureBox10.Width = cardW
            .PictureBox11.Width = cardW

            ' Row 2
            .PictureBox12.Width = cardW
            .PictureBox13.Width = cardW
            .PictureBox14.Width = cardW
            .PictureBox15.Width = cardW
            .PictureBox16.Width = cardW
            .PictureBox17.Width = cardW
            .PictureBox18.Width = cardW
            .PictureBox19.Width = cardW
            .PictureBox20.Width = cardW
            .PictureBox21.Width = cardW
            .PictureBox22.Width = cardW

            ' Row 3
            .PictureBox23.Width = cardW
            .PictureBox24.Width = cardW
            .PictureBox25.Width = cardW
            .PictureBox26.Width = cardW
            .PictureBox27.Width = cardW
            .PictureBox28.Width = cardW
            .PictureBox29.Width = cardW
            .PictureBox30.Width = cardW
            .PictureBox31.Width = cardW
            .PictureBox32.Width = cardW
            .PictureBox33.Width = cardW
            .PictureBox34.Width = cardW
            .PictureBox35.Width = cardW
            .PictureBox36.Width = cardW

            ' Row 4
            .PictureBox37.Width = cardW
            .PictureBox38.Width = cardW
            .PictureBox39.Width = cardW
            .PictureBox40.Width = cardW
            .PictureBox41.Width = cardW
            .PictureBox42.Width = cardW
            .PictureBox43.Width = cardW
            .PictureBox44.Width = cardW
            .PictureBox45.Width = cardW
            .PictureBox46.Width = cardW
            .PictureBox47.Width = cardW
            .PictureBox48.Width = cardW
            .PictureBox49.Width = cardW
            .PictureBox50.Width = cardW

            ' Row 5
            .PictureBox51.Width = cardW
            .PictureBox52.Width = cardW
            .PictureBox53.Width = cardW
            .PictureBox54.Width = cardW
            .PictureBox55.Width = cardW
            .PictureBox56.Width = cardW
            .PictureBox57.Width = cardW
            .PictureBox58.Width = cardW
            .PictureBox59.Width = cardW
            .PictureBox60.Width = cardW
            .PictureBox61.Width = cardW
            .PictureBox62.Width = cardW
            .PictureBox63.Width = cardW
            .PictureBox64.Width = cardW

            ' Row 6
            .PictureBox65.Width = cardW
            .PictureBox66.Width = cardW
            .PictureBox67.Width = cardW
            .PictureBox68.Width = cardW
            .PictureBox69.Width = cardW
            .PictureBox70.Width = cardW
            .PictureBox71.Width = cardW
            .PictureBox72.Width = cardW
            .PictureBox73.Width = cardW
            .PictureBox74.Width = cardW
            .PictureBox75.Width = cardW
            .PictureBox76.Width = cardW
            .PictureBox77.Width = cardW
            .PictureBox78.Width = cardW

            ' Row 1
            .PictureBox1.Height = cardH
            ' Heights come from the single cardH value, so all six rows are equal and the row
            ' spacing built in resize_form stays uniform.
            .PictureBox2.Height = cardH
            .PictureBox3.Height = cardH
            .PictureBox4.Height = cardH
            .PictureBox5.Height = cardH
            .PictureBox6.Height = cardH
            .PictureBox7.Height = cardH
            .PictureBox8.Height = cardH
            .PictureBox9.Height = cardH
            .PictureBox10.Height = cardH
            .PictureBox11.Height = cardH

            ' Row 2
            .PictureBox12.Height = cardH
            .PictureBox13.Height = cardH
            .PictureBox14.Height = cardH
            .PictureBox15.Height = cardH
            .PictureBox16.Height = cardH
            .PictureBox17.Height = cardH
            .PictureBox18.Height = cardH
            .PictureBox19.Height = cardH
            .PictureBox20.Height = cardH
            .PictureBox21.Height = cardH
            .PictureBox22.Height = cardH

            ' Row 3
            .PictureBox23.Height = cardH
            .PictureBox24.Height = cardH
            .PictureBox25.Height = cardH
            .PictureBox26.Height = cardH
            .PictureBox27.Height = cardH
            .PictureBox28.Height = cardH
            .PictureBox29.Height = cardH
            .PictureBox30.Height = cardH
            .PictureBox31.Height = cardH
            .PictureBox32.Height = cardH
            .PictureBox33.Height = cardH
            .PictureBox34.Height = cardH
            .PictureBox35.Height = cardH
            .PictureBox36.Height = cardH

            ' Row 4
            .PictureBox37.Height = cardH
            .PictureBox38.Height = cardH
            .PictureBox39.Height = cardH
            .PictureBox40.Height = cardH
            .PictureBox41.Height = cardH
            .PictureBox42.Height = cardH
            .PictureBox43.Height = cardH
            .PictureBox44.Height = cardH
            .PictureBox45.Height = cardH
            .PictureBox46.Height = cardH
            .PictureBox47.Height = cardH
            .PictureBox48.Height = cardH
            .PictureBox49.Height = cardH
            .PictureBox50.Height = cardH

            ' Row 5
            .PictureBox51.Height = cardH
            .PictureBox52.Height = cardH
            .PictureBox53.Height = cardH
            .PictureBox54.Height = cardH
            .PictureBox55.Height = cardH
            .PictureBox56.Height = cardH
            .PictureBox57.Height = cardH
            .PictureBox58.Height = cardH
            .PictureBox59.Height = cardH
            .PictureBox60.Height = cardH
            .PictureBox61.Height = cardH
            .PictureBox62.Height = cardH
            .PictureBox63.Height = cardH
            .PictureBox64.Height = cardH

            ' Row 6
            .PictureBox65.Height = cardH
            .PictureBox66.Height = cardH
            .PictureBox67.Height = cardH
            .PictureBox68.Height = cardH
            .PictureBox69.Height = cardH
            .PictureBox70.Height = cardH
            .PictureBox71.Height = cardH
            .PictureBox72.Height = cardH
            .PictureBox73.Height = cardH
            .PictureBox74.Height = cardH
            .PictureBox75.Height = cardH
            .PictureBox76.Height = cardH
            .PictureBox77.Height = cardH
            .PictureBox78.Height = cardH
        End With
    End Sub

End Module
