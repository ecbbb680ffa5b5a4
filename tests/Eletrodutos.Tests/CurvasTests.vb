Imports Eletrodutos

Public Class CurvasTests

    ''' <summary>
    ''' By default the 45 curve is picked, with ten materials and nine sizes, and the second size
    ''' list is hidden. OK writes the code C45, the inch size, the mm size and the material.
    ''' </summary>
    <Fact>
    Public Sub OpensOnCurva45TenMaterialsNineSizesAndTheDefaults()
        Dim tela = Opened(Of curvas)()
        Assert.Equal(10, tela.ComboBox1.Items.Count)
        Assert.Equal(9, tela.ListBox1.Items.Count)
        Assert.False(tela.ListBox2.Visible)
        Click(tela.Button1)
        Assert.Equal({"C45", "1 1/4", "32", "Eletroduto Zincado Pesado"}, CfgLines("resposta.cfg"))
    End Sub

    <Fact>
    Public Sub EachFittingFillsItsLists()
        Dim tela = Opened(Of curvas)()
        ' PictureBox4 cuts the sizes to three and selects the first. PictureBox3 then shows the
        ' second list and three materials.
        Click(tela.PictureBox4)
        Assert.Equal({"1/2", "3/4", "1"}, tela.ListBox1.Items.Cast(Of String)())
        Assert.Equal("1/2", tela.ListBox1.Text)
        Click(tela.PictureBox3)
        Assert.True(tela.ListBox2.Visible)
        Assert.Equal(3, tela.ComboBox1.Items.Count)
        ' Picking 2 as the larger size fills the second list with the five smaller sizes.
        tela.ListBox1.SelectedItem = "2"
        Assert.Equal({"1/2", "3/4", "1", "1 1/4", "1 1/2"}, tela.ListBox2.Items.Cast(Of String)())
        ' PictureBox5 hides the second list but leaves it with nine items, and puts back size 1
        ' 1/4 and the default material.
        Click(tela.PictureBox5)
        Assert.False(tela.ListBox2.Visible)
        Assert.Equal(9, tela.ListBox2.Items.Count)
        Assert.Equal("1 1/4", tela.ListBox1.Text)
        Assert.Equal("Eletroduto Zincado Pesado", tela.ComboBox1.Text)
        tela.Close()
    End Sub

    <Fact>
    Public Sub OkWritesCodeInchSizeMmSizeAndMaterialThenTheFlags()
        Dim tela = Opened(Of curvas)()
        Click(tela.PictureBox2)
        ' Index 5 is size 2, written with 50 mm, and material index 7 is stainless steel.
        tela.ListBox1.SelectedIndex = 5
        tela.ComboBox1.SelectedIndex = 7
        Click(tela.Button1)
        Assert.Equal({"C90", "2", "50", "Eletroduto Aço Inox"}, CfgLines("resposta.cfg"))
        Assert.Equal({"0"}, CfgLines("cancela.cfg"))
        Assert.Equal({"1"}, CfgLines("espera.cfg"))
    End Sub

    <Fact>
    Public Sub OkAfterReducerWritesTheLargerAndTheSmallerSize()
        Dim tela = Opened(Of curvas)()
        ' With the reducer, the answer holds code BR, the larger size, the smaller size and the
        ' description, with no mm line.
        Click(tela.PictureBox3)
        tela.ListBox1.SelectedItem = "1"
        tela.ListBox2.SelectedItem = "3/4"
        Click(tela.Button1)
        Assert.Equal({"BR", "1", "3/4", "Bucha de Redução em AL. com rosca NPT"}, CfgLines("resposta.cfg"))
    End Sub

    <Fact>
    Public Sub CancelRaisesTheFlagsAndLeavesTheAnswerAsItWas()
        Dim tela = Opened(Of curvas)()
        CancelAndCheck(tela, tela.Button2)
    End Sub
End Class
