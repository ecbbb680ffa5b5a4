' Lets the user pick a part by clicking one of five picture boxes, then a material in ComboBox1
' and a size in ListBox1/ListBox2, and writes the choice to text files in the application folder.
' The field resposta holds the current mode code (C45, C90, C180, BR or LUVA), and the handlers
' branch on it. In non-BR modes the two list boxes are paired by index, while in BR mode ListBox2
' lists the sizes below the one chosen in ListBox1. The preenche_ methods rebuild the lists for a
' mode, and padrão then preselects defaults read from the PADRAO table of a SQL Server Compact
' database.
Imports System.Data.SqlServerCe

Public Class curvas

    ''' <summary>
    ''' Mode code set by every picture click and by Load; it decides how the list boxes are linked
    ''' and is the first line written to resposta.cfg.
    ''' </summary>
    Private resposta As String
    Dim conn As New SqlCeConnection

    ''' <summary>
    ''' Preselects a size and a material from the PADRAO rows whose tipopeça is ELETRODUTO, matching
    ''' the first row's values by text against the items already in ListBox2 and ComboBox1. It
    ''' expects those lists to be filled first, so callers run a preenche_ method before it.
    ''' </summary>
    Public Function padrão()
    Dim strcone, strCommand As String
    ' The database file must sit beside the executable.
    strcone = "data source=" & Application.StartupPath & "\LORMETRA.sdf"
    Dim cnn As New SqlCeConnection(strcone)

    Dim dataSet As DataSet
    Dim dataAdaptor As SqlCeDataAdapter

    strCommand = "Select ACABAMENTO,LARGURA from PADRAO where tipopeça='ELETRODUTO'"
    Dim result As String
    Dim valor As String
    dataSet = New DataSet

    dataAdaptor = New SqlCeDataAdapter(strCommand, cnn)
    cnn.Open()
    dataAdaptor.Fill(dataSet, "Padrao") 'Collection name can be anything you want to keep as identifier
    cnn.Close()

    ' Selecting index 0 means only the first returned row supplies the defaults; compara is just
    ' the carrier whose Text is compared.
    With compara
        .DataSource = dataSet.Tables("Padrao").DefaultView
        .DisplayMember = "largura"
        .ValueMember = "largura"
    End With
    compara.SelectedIndex = 0
    If Not String.IsNullOrEmpty(compara.Text) Then

        valor = compara.Text
        Dim quantidade As Integer = ListBox2.Items.Count
        Dim itemfinal As Integer
        Dim j As Integer
        ' Each assignment fires ListBox2_SelectedIndexChanged, so outside BR mode ListBox1 follows
        ' every step. The last matching index wins, and with no match itemfinal stays 0. Example:
        ' LARGURA "25" ends on index 2, which is 25 in ListBox2 and "1" in ListBox1.
        For j = 0 To (quantidade - 1)
            ListBox2.SelectedIndex = j
            result = ListBox2.Text
            If result = valor Then
                itemfinal = j

            End If

        Next
        ' ListBox2 items are integers, so its Text is their decimal form and LARGURA must match
        ' that exact text, such as "25" and not "25.0".
        ListBox2.SelectedIndex = itemfinal
    Else : ListBox2.SelectedIndex = 0
    End If

    '-------------------------------------------------------------------------------
    With compara2
        .DataSource = dataSet.Tables("Padrao").DefaultView
        .DisplayMember = "acabamento"
        .ValueMember = "acabamento"
    End With
    ' Same first-row choice, this time for the ACABAMENTO column.
    compara2.SelectedIndex = 0

    If Not String.IsNullOrEmpty(compara2.Text) Then

        valor = compara2.Text
        Dim quantidade As Integer = ComboBox1.Items.Count
        Dim itemfinal As Integer
        Dim j As Integer
        ' Same last-match scan as above, over material names: an ACABAMENTO of "Eletroduto PVC"
        ' ends on index 8 when the full material list is loaded; a value not in the list leaves
        ' index 0.
        For j = 0 To (quantidade - 1)
            ComboBox1.SelectedIndex = j
            result = ComboBox1.Text
            If result = valor Then
                itemfinal = j

            End If

        Next
        ComboBox1.SelectedIndex = itemfinal

    Else
        ComboBox1.SelectedIndex = 0
    End If
    End Function
    ''' <summary>
    ''' Loads the full conduit material list and the nine sizes. ListBox1 and ListBox2 are filled in
    ''' parallel, so position i pairs an inch size with a number, e.g. index 0 pairs "1/2" with 15
    ''' and index 8 pairs "4" with 100.
    ''' </summary>
    Public Function preenche_curvas()
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Eletroduto Galv. Fogo RR NBR5597 NPT")
        ComboBox1.Items.Add("Eletroduto Galv. Fogo RR NBR5598 BSP")
        ComboBox1.Items.Add("Eletroduto Zincado Pesado")
        ComboBox1.Items.Add("Eletroduto Zincado Semi-Pesado")
        ComboBox1.Items.Add("Eletroduto Zincado Médio")
        ComboBox1.Items.Add("Eletroduto Zincado Leve")
        ComboBox1.Items.Add("Eletroduto Alumínio")
        ComboBox1.Items.Add("Eletroduto Aço Inox")
        ComboBox1.Items.Add("Eletroduto PVC")
        ComboBox1.Items.Add("Eletroduto Aço Carbono Preto")
        ComboBox1.SelectedIndex = 0

        ListBox1.Items.Clear()
        ListBox1.Items.Add("1/2")
        ListBox1.Items.Add("3/4")
        ListBox1.Items.Add("1")
        ListBox1.Items.Add("1 1/4")
        ListBox1.Items.Add("1 1/2")
        ListBox1.Items.Add("2")
        ListBox1.Items.Add("2 1/2")
        ListBox1.Items.Add("3")
        ListBox1.Items.Add("4")

        ListBox2.Items.Clear()
        ListBox2.Items.Add(15)
        ListBox2.Items.Add(20)
        ListBox2.Items.Add(25)
        ListBox2.Items.Add(32)
        ListBox2.Items.Add(40)
        ListBox2.Items.Add(50)
        ListBox2.Items.Add(65)
        ListBox2.Items.Add(80)
        ListBox2.Items.Add(100)


    End Function
    ''' <summary>
    ''' Cuts the size lists to the first three pairs (1/2–15, 3/4–20, 1–25) and leaves ComboBox1 and
    ''' its selection as they are.
    ''' </summary>
    Public Function preenche_curvas180_2()

        ListBox1.Items.Clear()
        ListBox1.Items.Add("1/2")
        ListBox1.Items.Add("3/4")
        ListBox1.Items.Add("1")

        ListBox2.Items.Clear()
        ListBox2.Items.Add(15)
        ListBox2.Items.Add(20)
        ListBox2.Items.Add(25)


    End Function
    ''' <summary>
    ''' Same three size pairs as preenche_curvas180_2, but also reloads the full material list,
    ''' needed when ComboBox1 still holds the BR materials.
    ''' </summary>
    Public Function preenche_curvas180()
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Eletroduto Galv. Fogo RR NBR5597 NPT")
        ComboBox1.Items.Add("Eletroduto Galv. Fogo RR NBR5598 BSP")
        ComboBox1.Items.Add("Eletroduto Zincado Pesado")
        ComboBox1.Items.Add("Eletroduto Zincado Semi-Pesado")
        ComboBox1.Items.Add("Eletroduto Zincado Médio")
        ComboBox1.Items.Add("Eletroduto Zincado Leve")
        ComboBox1.Items.Add("Eletroduto Alumínio")
        ComboBox1.Items.Add("Eletroduto Aço Inox")
        ComboBox1.Items.Add("Eletroduto PVC")
        ComboBox1.Items.Add("Eletroduto Aço Carbono Preto")
        ComboBox1.SelectedIndex = 0

        ListBox1.Items.Clear()
        ListBox1.Items.Add("1/2")
        ListBox1.Items.Add("3/4")
        ListBox1.Items.Add("1")

        ListBox2.Items.Clear()
        ListBox2.Items.Add(15)
        ListBox2.Items.Add(20)
        ListBox2.Items.Add(25)


    End Function
    ''' <summary>
    ''' Swaps in the three BR materials and eight sizes from 3/4 to 4; ListBox2 is not filled here
    ''' but by ListBox1_SelectedIndexChanged once resposta is "BR".
    ''' </summary>
    Public Function preenche_br()
        ComboBox1.Items.Clear()
        ComboBox1.Items.Add("Bucha de Redução em AL. com rosca NPT")
        ComboBox1.Items.Add("Bucha de Redução em AL. com rosca BSP")
        ComboBox1.Items.Add("Bucha de Redução em AL. sem rosca")

        ComboBox1.SelectedIndex = 0

        ListBox1.Items.Clear()
        ListBox1.Items.Add("3/4")
        ListBox1.Items.Add("1")
        ListBox1.Items.Add("1 1/4")
        ListBox1.Items.Add("1 1/2")
        ListBox1.Items.Add("2")
        ListBox1.Items.Add("2 1/2")
        ListBox1.Items.Add("3")
        ListBox1.Items.Add("4")

    End Function


    'PICTURE 1 CURVA 45
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim borda As String
        Dim bscoloca As String
        ' Coming from BR or C180 means the lists were replaced by shorter or different ones, so
        ' the full lists must be rebuilt; from C45, C90 or LUVA they are already full and are
        ' kept.
        If resposta = "BR" Or resposta = "C180" Then
            bscoloca = "1"
        Else
            bscoloca = "0"
        End If
        resposta = "C45"
        ListBox2.Visible = False
        ' The clicked picture gets its highlighted image from the SELECT folder and the other four
        ' get their plain image.
        borda = Application.StartupPath & "\IMAGENS\SELECT\DP012a.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP013.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP011.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP014.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP015.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        If bscoloca = "1" Then
            preenche_curvas()
            ' With resposta already C45, this selection is mirrored into ListBox2 by the non-BR
            ' branch of the ListBox1 handler.
            ListBox1.SelectedIndex = 0
        End If
        ' Runs after the lists are in place so its text matching finds the items.
        padrão()
    End Sub

    'CURVA 90
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim bscoloca As String
        Dim borda As String
        ' Same rebuild rule as the C45 handler.
        If resposta = "BR" Or resposta = "C180" Then
            bscoloca = "1"
        Else
            bscoloca = "0"
        End If

        resposta = "C90"
        ListBox2.Visible = False
        borda = Application.StartupPath & "\IMAGENS\DP012.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\SELECT\DP013a.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP011.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP014.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP015.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        If bscoloca = "1" Then
            preenche_curvas()
            ListBox1.SelectedIndex = 0
        End If
        padrão()
    End Sub

    'CURVA 180
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim bscoloca As String
        Dim borda As String
        ' Same rebuild rule; the target here is the three-size C180 list.
        If resposta = "BR" Or resposta = "C180" Then
            bscoloca = "1"
        Else
            bscoloca = "0"
        End If

        resposta = "C180"
        ListBox2.Visible = False
        borda = Application.StartupPath & "\IMAGENS\DP012.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP013.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP011.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\select\DP014a.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP015.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        If bscoloca = "1" Then
            preenche_curvas180()
            ListBox1.SelectedIndex = 0

        Else
            ' From C45, C90 or LUVA, ComboBox1 already holds the conduit list, so only the sizes
            ' are cut down.
            preenche_curvas180_2()
        End If
        padrão()
        ' ListBox2 has only three items in this mode, so an index above 2 falls back to the first
        ' size; otherwise ListBox1 takes the same position as the default chosen by padrão.
        If ListBox2.SelectedIndex > 2 Then
            ListBox1.SelectedIndex = 0
        Else
            ListBox1.SelectedIndex = ListBox2.SelectedIndex

        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim borda As String
        ' Must be set before preenche_br and the selection below, since
        ' ListBox1_SelectedIndexChanged checks it to choose the BR branch.
        resposta = "BR"
        borda = Application.StartupPath & "\IMAGENS\DP012.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP013.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\select\DP011a.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP014.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP015.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        preenche_br()
        ' Selecting the first size triggers the BR branch of the ListBox1 handler, filling
        ' ListBox2 with "1/2" and selecting it. padrão is not called in this mode.
        ListBox1.SelectedIndex = 0
        ' BR is the only mode that shows ListBox2.
        ListBox2.Visible = True

    End Sub

    'BOTÃO OK

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim arquivo
        ' CreateTextFile with True overwrites an existing file, so each OK replaces the previous
        ' answer.
        Dim caminho = My.Application.Info.DirectoryPath & "\resposta.cfg"

        'Cria Objeto sistema de arquivo
        Dim FSO
        FSO = CreateObject("Scripting.FileSystemObject")

        'Cria o arquivo
        arquivo = FSO.CreateTextFile(caminho, True)

        'Insere o texto no arquivo
        arquivo.WriteLine(resposta) 'resposta
        ' resposta.cfg holds four lines in fixed order: mode, ListBox1 size, ListBox2 value and
        ' material.
        arquivo.WriteLine(ListBox1.Text)
        arquivo.WriteLine(ListBox2.Text) 'MEDIDA LISTBOX2
        arquivo.WriteLine(ComboBox1.Text) 'MATERIAL COMBO1
        arquivo.Close()

        ' The flag files are written after resposta.cfg, so the answer is complete by the time
        ' they change.
        caminho = My.Application.Info.DirectoryPath & "\cancela.cfg"

        'Cria Objeto sistema de arquivo
        FSO = CreateObject("Scripting.FileSystemObject")

        'Cria o arquivo
        arquivo = FSO.CreateTextFile(caminho, True)

        ' "0" here and "1" in Button2_Click is the only difference between the two buttons' flag
        ' files.
        arquivo.WriteLine("0")
        arquivo.Close()

        caminho = My.Application.Info.DirectoryPath & "\espera.cfg"
        'Cria Objeto sistema de arquivo
        FSO = CreateObject("Scripting.FileSystemObject")
        'Cria o arquivo
        arquivo = FSO.CreateTextFile(caminho, True)
        ' Both buttons set espera.cfg to "1" before closing the form.
        arquivo.WriteLine("1")
        arquivo.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Starts in C45 mode with the same images and lists as the C45 click, with ListBox2 hidden,
    ''' then applies the database defaults.
    ''' </summary>
    Private Sub conexões_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim borda As String
        resposta = "C45"
        borda = Application.StartupPath & "\IMAGENS\SELECT\DP012a.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP013.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP011.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP014.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP015.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        preenche_curvas()
        ' Selecting a size before padrão gives the paired ListBox2 entry a selection even if
        ' padrão finds no match.
        ListBox1.SelectedIndex = 0
        ListBox2.Visible = False
        padrão()

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim opcao As String
        ' Outside BR mode the lists are index-paired, so choosing "1 1/4" (index 3) selects 32 in
        ' ListBox2. ListBox2_SelectedIndexChanged mirrors the index back in the same way.
        If resposta <> "BR" Then
            ListBox2.SelectedIndex = ListBox1.SelectedIndex


        Else
            opcao = ListBox1.Text
            ' In BR mode ListBox2 is rebuilt with every size smaller than the chosen one, e.g. "1
            ' 1/2" gives "1/2", "3/4", "1" and "1 1/4". The cases cover each size preenche_br
            ' adds.
            Select Case opcao
                Case "3/4"
                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")

                Case "1"

                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")

                Case "1 1/4"
                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")


                Case "1 1/2"
                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")
                    ListBox2.Items.Add("1 1/4")


                Case "2"

                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")
                    ListBox2.Items.Add("1 1/4")
                    ListBox2.Items.Add("1 1/2")

                Case "2 1/2"
                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")
                    ListBox2.Items.Add("1 1/4")
                    ListBox2.Items.Add("1 1/2")
                    ListBox2.Items.Add("2")

                Case "3"
                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")
                    ListBox2.Items.Add("1 1/4")
                    ListBox2.Items.Add("1 1/2")
                    ListBox2.Items.Add("2")
                    ListBox2.Items.Add("2 1/2")

                Case "4"

                    ListBox2.Items.Clear()
                    ListBox2.Items.Add("1/2")
                    ListBox2.Items.Add("3/4")
                    ListBox2.Items.Add("1")
                    ListBox2.Items.Add("1 1/4")
                    ListBox2.Items.Add("1 1/2")
                    ListBox2.Items.Add("2")
                    ListBox2.Items.Add("2 1/2")
                    ListBox2.Items.Add("3")
            End Select
            ' Each rebuild starts on the smallest size.
            ListBox2.SelectedIndex = 0
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' In BR mode ListBox2 has a different length and meaning, so no index is copied back.
        If resposta <> "BR" Then
            ListBox1.SelectedIndex = ListBox2.SelectedIndex

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim arquivo
        ' Cancel writes only the flag files; resposta.cfg is left as it was.
        Dim caminho = My.Application.Info.DirectoryPath & "\cancela.cfg"

        'Cria Objeto sistema de arquivo
        Dim FSO
        FSO = CreateObject("Scripting.FileSystemObject")

        'Cria o arquivo
        arquivo = FSO.CreateTextFile(caminho, True)

        'Insere o texto no arquivo
        arquivo.WriteLine("1")
        arquivo.Close()

        Dim caminho2 = My.Application.Info.DirectoryPath & "\espera.cfg"
        'Cria Objeto sistema de arquivo
        FSO = CreateObject("Scripting.FileSystemObject")
        'Cria o arquivo
        arquivo = FSO.CreateTextFile(caminho2, True)
        arquivo.WriteLine("1")
        arquivo.Close()
        Me.Close()

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim borda As String
        Dim bscoloca As String
        If resposta = "BR" Or resposta = "C180" Then
            bscoloca = "1"
        Else
            bscoloca = "0"
        End If

        ' LUVA follows the same path as C45: hidden ListBox2, full lists rebuilt only when coming
        ' from BR or C180, then database defaults.
        resposta = "LUVA"
        ListBox2.Visible = False
        borda = Application.StartupPath & "\IMAGENS\DP012.jpg"
        PictureBox1.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP013.jpg"
        PictureBox2.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP011.jpg"
        PictureBox3.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\DP014.jpg"
        PictureBox4.Image = Image.FromFile(borda)
        borda = Application.StartupPath & "\IMAGENS\select\DP015a.jpg"
        PictureBox5.Image = Image.FromFile(borda)
        If bscoloca = "1" Then
            preenche_curvas()
            ListBox1.SelectedIndex = 0
        End If
        padrão()
    End Sub
End Class
