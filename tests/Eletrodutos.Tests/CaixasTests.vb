Imports Eletrodutos

Public Class CaixasTests

    ''' <summary>
    ''' A fresh screen shows size "1 1/4"" with the cover list disabled and the first description
    ''' chosen. OK then writes shape B, the size as "1 1.4", the description and the cover "Cega".
    ''' </summary>
    <Fact>
    Public Sub OpensOnShapeBFirstDescriptionBlankCoverAndDefaultSize()
        Dim tela = Opened(Of caixas)()
        Assert.Equal("1 1/4""", tela.ListBox1.Text)
        Assert.False(tela.ComboBox2.Enabled)
        Assert.Equal(0, tela.ComboBox1.SelectedIndex)
        Click(tela.Button1)
        Assert.Equal({"B", "1 1.4", "Caixa de derivação em AL. com rosca NPT", "Cega"}, CfgLines("resposta.cfg"))
    End Sub

    <Fact>
    Public Sub OkWritesThePickedShapeSizeDescriptionAndCoverThenTheFlags()
        Dim tela = Opened(Of caixas)()
        ' PictureBox7 picks shape T. Size index 1 is written as "3.4", and description index 1 is
        ' the BSP thread.
        Click(tela.PictureBox7)
        tela.ListBox1.SelectedIndex = 1
        tela.ComboBox1.SelectedIndex = 1
        tela.ComboBox2.SelectedIndex = 2
        Click(tela.Button1)
        Assert.Equal({"T", "3.4", "Caixa de derivação em AL. com rosca BSP", "1 interruptor 2 módulos"}, CfgLines("resposta.cfg"))
        ' OK sets the cancel flag to 0 and the wait flag to 1, then disposes the screen.
        Assert.Equal({"0"}, CfgLines("cancela.cfg"))
        Assert.Equal({"1"}, CfgLines("espera.cfg"))
        Assert.True(tela.IsDisposed)
    End Sub

    <Fact>
    Public Sub CancelRaisesTheFlagsAndLeavesTheAnswerAsItWas()
        Dim tela = Opened(Of caixas)()
        CancelAndCheck(tela, tela.Button2)
    End Sub

    <Fact>
    Public Sub CoverOnlyUpTo1InchAndTheFourExtraShapesOnlyAt3Quarters()
        Dim tela = Opened(Of caixas)()
        ' The cover list is enabled only for the first three sizes, and the four extra shapes
        ' appear only at index 1.
        For i = 0 To tela.ListBox1.Items.Count - 1
            tela.ListBox1.SelectedIndex = i
            Assert.Equal(i <= 2, tela.ComboBox2.Enabled)
            Assert.Equal(i = 1, tela.PictureBox10.Visible And tela.PictureBox11.Visible And tela.PictureBox12.Visible And tela.PictureBox13.Visible)
        Next
        tela.ListBox1.SelectedIndex = 1
        ' An extra shape hides the cover list and writes its own code, CD here.
        Click(tela.PictureBox10)
        Assert.False(tela.ComboBox2.Visible)
        Click(tela.Button1)
        Assert.Equal("CD", CfgLines("resposta.cfg")(0))
        Dim outra = Opened(Of caixas)()
        outra.ListBox1.SelectedIndex = 1
        Click(outra.PictureBox13)
        ' Leaving index 1 after picking an extra shape brings the cover back, and the answer falls
        ' back to shape B.
        outra.ListBox1.SelectedIndex = 2
        Assert.True(outra.ComboBox2.Visible)
        Click(outra.Button1)
        Assert.Equal("B", CfgLines("resposta.cfg")(0))
    End Sub

    <Fact>
    Public Sub NullDefaultWidthLeavesTheFirstSize()
        ' With LARGURA null in PADRAO, both screens start on the first size. Finally puts back 32,
        ' the width the other tests' defaults rely on.
        SetDefaultWidth(DBNull.Value)
        Try
            Dim tela = Opened(Of caixas)()
            Assert.Equal(0, tela.ListBox1.SelectedIndex)
            tela.Close()
            Dim outra = Opened(Of curvas)()
            Assert.Equal(0, outra.ListBox1.SelectedIndex)
            Assert.Equal("Eletroduto Zincado Pesado", outra.ComboBox1.Text)
            outra.Close()
        Finally
            SetDefaultWidth("32")
        End Try
    End Sub
End Class
