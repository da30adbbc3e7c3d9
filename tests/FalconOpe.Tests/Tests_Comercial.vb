''' <summary>The start and the commercial service-order search.</summary>
<TestFixture>
Public Class Tests_Comercial

    ''' <summary>An owner from a form list, whose method the form calls when it closes.</summary>
    Public Class Frm_Lista_Teste
        Inherits Form
        ''' <summary>
        ''' Set by Exclude_Form_List; the close test compares it with the closing form by reference.
        ''' </summary>
        Public Closed_Form As Form

        ''' <summary>
        ''' The close test names this method in the form's constructor, and the form calls it on its
        ''' owner with itself as pForm.
        ''' </summary>
        Public Sub Exclude_Form_List(ByVal pForm As Form)
            Closed_Form = pForm
        End Sub
    End Class

    <SetUp>
    Public Sub SetUp()
        Clear_Database()
    End Sub

    <TestCase("Frm_Operacao_Os"), TestCase("Frm_Cadastro_Colaborador"), TestCase("Frm_Operacao_Os_Comercial"), TestCase("frm_Teste")>
    Public Sub Start_Opens_Each_Form_With_Its_Images(ByVal pName As String)
        ' Each case is built by name and must show; its toolbar buttons, or else its btn_Localiza_
        ' button, must carry images.
        Dim vForm As Form = Mod_Start.Create_Form(pName, 0)
        vForm.Show()
        ' DoEvents lets the Show and Load work run before Visible and the images are read.
        Application.DoEvents()
        Assert.That(vForm.Visible, [Is].True)
        Dim vBars() As Control = vForm.Controls.Find("Tsp_Barra_Opcoes", True)
        If vBars.Length > 0 Then
            Assert.That(CType(vBars(0), ToolStrip).Items.OfType(Of ToolStripButton).All(Function(b) b.Image IsNot Nothing), [Is].True)
        Else
            ' Indexing (0) fails the test if the form has neither the bar nor this button.
            Assert.That(CType(vForm.Controls.Find("btn_Localiza_", True)(0), Button).Image, [Is].Not.Null)
        End If
        vForm.Close()
    End Sub

    <Test>
    Public Sub Load_Fills_The_Filter_And_The_Bar_Of_Active_Groups_And_Classifications()
        ' G2 and C3 are inactive and must not appear in the bar.
        Dim vGroup As Long = Insert("INSERT INTO falcon.tipo_grupo_clas_com (sigla, descricao, ativo) VALUES ('G.1', 'Residencial', 1)")
        Insert("INSERT INTO falcon.tipo_grupo_clas_com (sigla, descricao, ativo) VALUES ('G2', 'Inativo', 0)")
        Dim vLong As String = New String("x"c, 75)
        Insert("INSERT INTO falcon.tipo_classificacao_comercial (sigla, descricao, ativo, id_tipo_grupo_clas_com) VALUES ('C1', 'Baixa renda', 1, @p0), ('C2', @p1, 1, @p0), ('C3', 'Velha', 0, @p0)", vGroup, vLong)

        Dim vForm As Frm_Operacao_Os_Comercial = Open_Form(Of Frm_Operacao_Os_Comercial)()

        Dim vFilter As ComboBox = vForm.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip
        ' Key 0 is an entry placed before the view's columns, so the list holds one item more than
        ' the view has columns.
        Assert.That(Mod_Principal.GetKey_ComboBoxFilter(vFilter), [Is].EqualTo(0))
        Assert.That(vFilter.Items.Count, [Is].EqualTo(1 + CInt(Value("SELECT COUNT(*) FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = 'falcon' AND TABLE_NAME = 'vw_un_consumidor_sit_pos_vip'"))))
        Dim vButtons = vForm.Tsp_Barra_Inferior_Dinamica.Items.OfType(Of ToolStripDropDownButton).ToList
        ' The dot of sigla G.1 becomes an underscore in the button name.
        Assert.That(vButtons.Select(Function(b) b.Name), [Is].EqualTo({"tsddb_G_1"}))
        Dim vItems = vButtons(0).DropDownItems.OfType(Of ToolStripMenuItem).ToList
        ' The 75-character description is cut to 60 characters plus ..., and the whole text goes
        ' to the tooltip.
        Assert.That(vItems.Select(Function(i) i.Text), [Is].EqualTo({"C1 - Baixa renda", "C2 - " & New String("x"c, 60) & "..."}))
        Assert.That(vItems(1).ToolTipText, [Is].EqualTo(vLong))
        ' The period pickers show afternoon times in 24-hour time.
        vForm.Dtp_Periodo_Ini.Value = New Date(2026, 1, 10, 14, 23, 0)
        ' Day comes before month in the shown text.
        Assert.That(vForm.Dtp_Periodo_Ini.Text, [Is].EqualTo("10/01/2026 14:23:00"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Pesquisar_Shows_All_Rows_Or_Those_Matching_The_Column()
        Insert("INSERT INTO falcon.un_consumidor (nome) VALUES ('Ana'), ('Bruno'), ('Ana')")
        Dim vForm As Frm_Operacao_Os_Comercial = Open_Form(Of Frm_Operacao_Os_Comercial)()
        Dim vGrid As DataGridView = Find(Of DataGridView)(vForm, "Dwg_Un_Consumidor")

        vForm.Btn_Pesquisar.PerformClick()
        Assert.That(vGrid.Rows.Count, [Is].EqualTo(3))

        vForm.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.SelectedIndex = 2 ' nome, the 2nd column
        ' The padded criterion still matches both Ana rows, so the spaces around it don't block
        ' the match.
        vForm.Txt_Criterio_Pesquisa.Text = " Ana "
        vForm.Btn_Pesquisar.PerformClick()
        Assert.That(vGrid.Rows.Count, [Is].EqualTo(2))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Ctrl_F_And_Escape_Close_And_Closing_Calls_The_Owners_Method()
        Dim vOwner As New Frm_Lista_Teste With {.Name = "Frm_Lista_Teste"}
        vOwner.Show()
        Dim vForm As New Frm_Operacao_Os_Comercial("Exclude_Form_List")
        vForm.Show(vOwner)
        ' Ctrl+F closes the form, and closing passes the form itself to the owner's
        ' Exclude_Form_List.
        Press_Key(vForm, Keys.Control Or Keys.F)
        Assert.That(vOwner.Closed_Form, [Is].SameAs(vForm))

        Dim vSecond As Frm_Operacao_Os_Comercial = Open_Form(Of Frm_Operacao_Os_Comercial)()
        ' A form opened without an owner method closes on Escape too, and is then disposed.
        Press_Key(vSecond, Keys.Escape)
        Assert.That(vSecond.IsDisposed, [Is].True)
        vOwner.Close()
    End Sub

End Class
