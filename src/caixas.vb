' Runs a dialog where the user picks one of thirteen shapes by clicking its picture, a size from
' three list boxes kept on the same index, and options from two combo boxes, then writes the
' result as small text files beside the executable. The picked shape is kept in resposta as a
' short code. Each picture handler redraws all thirteen pictures so that only the clicked one
' shows its highlighted image. On load, a default width read from LORMETRA.sdf is matched against
' ListBox3. Setting ListBox3 moves ListBox1 and then ListBox2, and ListBox2's text decides which
' options and shapes are offered. Confirming writes resposta.cfg, cancela.cfg and espera.cfg;
' cancelling writes only the last two.
Imports System.Data.SqlServerCe

Public Class caixas

    Private conn As New SqlCeConnection
    ''' <summary>
    ''' im01 to im13 hold the image base name for PictureBox1 to PictureBox13, matched by number,
    ''' and are set once in caixas_Load before any picture is drawn. resposta holds the code of the
    ''' shape now picked and becomes the first line of resposta.cfg. Every click handler reads these
    ''' fields, so a handler that runs before caixas_Load would build paths from empty names.
    ''' </summary>
    Dim im01, im02, im03, im04, im05, im06, im07, im08, im09, im10, im11, im12, im13, resposta As String
    ''' <summary>
    ''' Picks shape B. The clicked picture is loaded from IMAGENS\SELECT with an "a" suffix, and the
    ''' other twelve are loaded from IMAGENS, so an earlier highlight never survives. For example,
    ''' im01 = "DP016" gives IMAGENS\SELECT\DP016a.jpg here and IMAGENS\DP016.jpg when another shape
    ''' is clicked. ListBox1_SelectedIndexChanged also calls this handler to fall back to B.
    ''' Image.FromFile throws when a file is missing, and the handler then stops before resposta
    ''' changes.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im01 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        ' resposta is set only after all thirteen images have loaded, so a failed load leaves the
        ' previous code in place.
        resposta = "B"
        ' The nine shapes B, C, E, LB, LL, LR, T, TB and X show ComboBox2. This undoes the hiding
        ' done by the CD, CT, ED and ET handlers.
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Sets the starting state (shape B, first description, first cover, 1/2"), then replaces the
    ''' size with the default LARGURA read from LORMETRA.sdf.
    ''' </summary>
    Private Sub caixas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The names are not assigned in sorted order, so the pairing of each picture box with its
        ' file rests only on these thirteen lines. Every name needs both a plain file and an "a"
        ' file in the two image folders.
        im01 = "DP016"
        im02 = "DP017"
        im03 = "DP020"
        im04 = "DP023"
        im05 = "DP024"
        im06 = "DP025"
        im07 = "DP026"
        im08 = "DP027"
        im09 = "DP028"
        im10 = "DP018"
        im11 = "DP019"
        im12 = "DP021"
        im13 = "DP022"

        ' This matches the highlighted PictureBox1 drawn below. If the two disagree, confirming
        ' without a click would report a shape that is not highlighted.
        resposta = "B"
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im01 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")

        ' Setting ListBox1.SelectedIndex fires ListBox1_SelectedIndexChanged. That handler copies
        ' the index to ListBox2, resets ComboBox2 to its first item and enables or disables it by
        ' ListBox2's text.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ListBox1.SelectedIndex = 0
        ' These two lines force ComboBox2 on regardless of the size rule that just ran. The
        ' override lasts only until ListBox1 moves to a different index; the ListBox3 lookup below
        ' can do that, and the rule then runs again and may disable it.
        ComboBox2.Enabled = True
        ComboBox2.Visible = True


        '----------------------------------------------------------

        Dim da As SqlCeDataAdapter
        ' The database file must sit in the executable's folder. This local connection shadows the
        ' conn field and is open only around the Fill call.
        Dim Stringconexao As String = "data source=" & Application.StartupPath & "\LORMETRA.sdf"
        Dim conn As New SqlCeConnection(Stringconexao)
        Dim dp As DataSet
        Dim item, item1 As String
        Dim quantidade As Integer
        Dim itemfinal As Integer
        Dim j As Integer
        Dim strsql As String

        ' Every LARGURA row for type ELETRODUTO is fetched, but only the first entry of the bound
        ' list is used. With no ORDER BY, the database decides which row comes first.
        strsql = "Select LARGURA from PADRAO where tipopeça='ELETRODUTO'"


        dp = New DataSet
        da = New SqlCeDataAdapter(strsql, conn)


        '-------------------------------------------------------------------------------------
        '- Calculo do valor padrao para o X -------------------------------------------------
        '-------------------------------------------------------------------------------------

        conn.Open()
        ' "Padrao" names the DataTable that Fill creates, and the binding below looks it up by
        ' that same name. Renaming one without the other breaks the lookup.
        da.Fill(dp, "Padrao")
        conn.Close()

        ' compara serves here as a holder for the query result. After it is bound to the table's
        ' DefaultView, its Text gives the chosen width as a string that can be compared with the
        ' ListBox3 entries.
        With compara
            .DataSource = dp.Tables("Padrao").DefaultView
            .DisplayMember = "largura"
            .ValueMember = "largura"
        End With

        ' This needs at least one returned row, since index 0 must exist in the bound list.
        compara.SelectedIndex = 0
        ' An empty width skips the search, and the first ListBox3 entry is selected.
        If String.IsNullOrEmpty(compara.Text) = False Then
            item = compara.Text

            ' This is a linear search that selects each ListBox3 entry in turn and reads its Text.
            ' Every assignment fires ListBox3_SelectedIndexChanged, which moves ListBox1, so
            ' ListBox2, ComboBox2 and the 3/4" shapes pass through every size before the loop
            ' ends.
            quantidade = ListBox3.Items.Count

            For j = 0 To quantidade - 1
                ListBox3.SelectedIndex = j
                item1 = ListBox3.Text

                ' The match is exact string equality, so text that differs only in formatting does
                ' not match. If several entries match, the last one wins: with entries A, B, A and
                ' item A, itemfinal ends as 2. If nothing matches, itemfinal keeps its default 0.
                If item1 = item Then
                    itemfinal = j
                End If

            Next j

            ' ListBox1 and ListBox2 end on the matching row. Either the event chain moves them
            ' here, or the loop already stopped on this index.
            ListBox3.SelectedIndex = itemfinal
        Else
            ' The fallback also goes through ListBox3_SelectedIndexChanged, which keeps ListBox1
            ' and ListBox2 aligned with ListBox3.
            ListBox3.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' This repeats the redraw pattern of PictureBox1_Click with PictureBox2 highlighted. It
    ''' records shape C and shows ComboBox2.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im02 + "a.jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "C"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox3 (IMAGENS\SELECT\DP020a.jpg with the load-time names) and records
    ''' shape E.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im03 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "E"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox4 and records shape LB. The other twelve pictures are reset to their
    ''' plain images in whatever order they are listed, since only the final set of images matters.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im04 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "LB"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox5 and records shape LL, keeping ComboBox2 visible.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im05 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "LL"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox6 and records shape LR, keeping ComboBox2 visible.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im06 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "LR"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox7 and records shape T, keeping ComboBox2 visible.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im07 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "T"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox8 and records shape TB, keeping ComboBox2 visible.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im08 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "TB"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Highlights PictureBox9 and records shape X. It is the last of the nine shapes that keep
    ''' ComboBox2 visible.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im09 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "X"
        ComboBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Keeps ListBox2 on the same index as ListBox1, so the list boxes act as parallel columns of
    ''' one table. ListBox2 must have an entry at every index ListBox1 can reach, or this assignment
    ''' throws.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ListBox2.SelectedIndex = ListBox1.SelectedIndex

        ' Only the sizes "1.2", "3.4" and "1" enable ComboBox2, and any other text disables it.
        ' Both branches first reset ComboBox2 to its first item, so a choice made there is lost on
        ' every size change. For example, moving to the "3.4" row leaves ComboBox2 enabled on its
        ' first item. Any other text leaves it greyed, on the same first item.
        If ListBox2.Text = "1.2" Or ListBox2.Text = "3.4" Or ListBox2.Text = "1" Then
            ComboBox2.SelectedIndex = 0
            ComboBox2.Enabled = True
        Else
            ComboBox2.SelectedIndex = 0
            ComboBox2.Enabled = False
        End If
        ' The CD, CT, ED and ET shapes are offered only at 3/4". Their pictures and labels are
        ' hidden for every other size, and a shape already picked among them goes back to B.
        If ListBox2.Text = "3.4" Then
            PictureBox10.Visible = True
            PictureBox11.Visible = True
            PictureBox12.Visible = True
            PictureBox13.Visible = True
            Label14.Visible = True
            Label15.Visible = True
            Label16.Visible = True
            Label17.Visible = True
        Else
            PictureBox10.Visible = False
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            Label14.Visible = False
            Label15.Visible = False
            Label16.Visible = False
            Label17.Visible = False
            ' This goes through PictureBox1_Click rather than setting resposta directly, so the
            ' highlight and ComboBox2's visibility change with the code. A size change away from
            ' "3.4" therefore cannot leave a hidden shape recorded. Returning to "3.4" does not
            ' restore the earlier shape.
            If resposta = "CD" Or resposta = "CT" Or resposta = "ED" Or resposta = "ET" Then PictureBox1_Click(sender, e)
        End If

    End Sub


    ''' <summary>
    ''' Confirms the choice. It writes resposta.cfg with four lines, then cancela.cfg with 0, then
    ''' espera.cfg with 1, and closes the form. For example, shape LB, size "3.4" and "Tampa Cega"
    ''' in ComboBox2 give the lines LB, 3.4, the ComboBox1 text, and Cega.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim valor, novoarquivo As String
        Dim file, fs As Object
        valor = ComboBox2.Text

        ' Only the exact text "Tampa Cega" is shortened to "Cega", and any other ComboBox2 text is
        ' written as shown. ComboBox2 is read even when it is hidden or disabled, so the fourth
        ' line always carries whatever text it currently holds.
        If valor = "Tampa Cega" Then
            valor = "Cega"
        End If

        novoarquivo = My.Application.Info.DirectoryPath & "\resposta.cfg"
        ' FileSystemObject is reached through COM by late binding on Object variables.
        ' CreateTextFile with True overwrites any existing file, so each confirm replaces the
        ' previous answer instead of appending to it.
        fs = CreateObject("Scripting.FileSystemObject")
        file = fs.CreateTextFile(novoarquivo, True)
        ' The line order is the file's format: shape code, size text, ComboBox1 text, ComboBox2
        ' value. Reordering these calls shifts every field for anything that reads resposta.cfg.
        file.WriteLine(resposta)
        file.WriteLine(ListBox2.Text)
        file.WriteLine(ComboBox1.Text)
        file.WriteLine(valor)
        file.Close()


        ' cancela.cfg = 0 marks this outcome as a confirm; Button2 writes 1 to the same file.
        novoarquivo = My.Application.Info.DirectoryPath & "\cancela.cfg"
        fs = CreateObject("Scripting.FileSystemObject")
        file = fs.CreateTextFile(novoarquivo, True)
        file.WriteLine("0")
        file.Close()

        ' espera.cfg is written last, after resposta.cfg and cancela.cfg are closed. By the time
        ' it holds 1, both of those files are already complete on disk.
        novoarquivo = My.Application.Info.DirectoryPath & "\espera.cfg"
        fs = CreateObject("Scripting.FileSystemObject")
        file = fs.CreateTextFile(novoarquivo, True)
        file.WriteLine("1")
        file.Close()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancels by writing cancela.cfg = 1 and then espera.cfg = 1, and closes the form.
    ''' resposta.cfg is not written, so any copy left by an earlier confirm stays on disk. Among the
    ''' files written here, cancela.cfg alone tells a cancel apart from a confirm.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim file, fs As Object
        Dim novoarquivo As String
        novoarquivo = My.Application.Info.DirectoryPath & "\cancela.cfg"
        fs = CreateObject("Scripting.FileSystemObject")
        file = fs.CreateTextFile(novoarquivo, True)
        file.WriteLine("1")
        file.Close()

        novoarquivo = My.Application.Info.DirectoryPath & "\espera.cfg"
        fs = CreateObject("Scripting.FileSystemObject")
        file = fs.CreateTextFile(novoarquivo, True)
        file.WriteLine("1")
        file.Close()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Records shape CT and hides ComboBox2, as the other three 3/4" shapes do. Hiding does not
    ''' reset the combo, so Button1 still writes its current text as the fourth line.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im11 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "CT"
        ComboBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Records shape CD and hides ComboBox2. This picture is visible only while ListBox2 shows
    ''' "3.4".
    ''' </summary>
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im10 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "CD"
        ComboBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Records shape ED and hides ComboBox2. As in every picture handler, the clicked picture gets
    ''' the SELECT image and the other twelve get their plain ones.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im12 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im13 + ".jpg")
        resposta = "ED"
        ComboBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Records shape ET and hides ComboBox2. Picking a different size afterwards sends the choice
    ''' back to B through ListBox1_SelectedIndexChanged.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        PictureBox13.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\SELECT\" + im13 + "a.jpg")
        PictureBox2.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im02 + ".jpg")
        PictureBox3.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im03 + ".jpg")
        PictureBox4.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im04 + ".jpg")
        PictureBox5.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im05 + ".jpg")
        PictureBox6.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im06 + ".jpg")
        PictureBox7.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im07 + ".jpg")
        PictureBox8.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im08 + ".jpg")
        PictureBox9.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im09 + ".jpg")
        PictureBox1.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im01 + ".jpg")
        PictureBox10.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im10 + ".jpg")
        PictureBox12.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im12 + ".jpg")
        PictureBox11.Image = System.Drawing.Image.FromFile(Application.StartupPath + "\IMAGENS\" + im11 + ".jpg")
        resposta = "ET"
        ComboBox2.Visible = False
    End Sub

    ''' <summary>
    ''' ListBox3 starts the index chain: its selection is copied to ListBox1, whose handler copies
    ''' it on to ListBox2. caixas_Load relies on this chain to turn the database width into a size.
    ''' ListBox1 must have an entry at every index ListBox3 can reach.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ListBox1.SelectedIndex = ListBox3.SelectedIndex
    End Sub
End Class
