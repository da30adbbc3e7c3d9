''' <summary>The employee register, driven through the form as the start creates it.</summary>
<TestFixture>
Public Class Tests_Colaborador

    ''' <summary>
    ''' Ids of the setor, profissao and cbo rows that SetUp inserts again before every test; the
    ''' tests compare form text and stored columns against them, so they are only valid after SetUp
    ''' has run.
    ''' </summary>
    Private idbl_Adm, idbl_Ope, idbl_Man, idbl_Profissao, idbl_Cbo As Long

    <SetUp>
    Public Sub SetUp()
        ' Each test starts from the same rows: the module's tables are truncated first, so no row
        ' left by an earlier test can change a default, a navigation order or a count.
        Clear_Database()
        ' ADM is the only sector with padrao = 1, so a new record is expected to take it; OPE has
        ' ativo = 0 and sits between ADM and MAN in id order, which lets the arrow test show that
        ' inactive rows are skipped.
        idbl_Adm = Insert("INSERT INTO falcon.setor (sigla, descricao, padrao) VALUES ('ADM', 'Administração', 1)")
        idbl_Ope = Insert("INSERT INTO falcon.setor (sigla, descricao, ativo) VALUES ('OPE', 'Operação', 0)")
        idbl_Man = Insert("INSERT INTO falcon.setor (sigla, descricao) VALUES ('MAN', 'Manutenção')")
        ' ELE and 7321 are the default profissao and cbo, which the new-record test expects to see
        ' filled in.
        idbl_Profissao = Insert("INSERT INTO falcon.profissao (sigla, descricao, padrao) VALUES ('ELE', 'Eletricista', 1)")
        idbl_Cbo = Insert("INSERT INTO cbo_nss.cbo (sigla, descricao, padrao) VALUES ('7321', 'Eletricista de manutenção', 1)")
    End Sub

    Private Function New_Employee(ByVal pSigla As String, Optional ByVal pSetor As Long = 0) As Long
        ' The sigla is bound to both sigla and descricao through @p0; a pSetor of 0 means ADM, so
        ' New_Employee("B", idbl_Man) stores sigla B, descricao B and MAN's id.
        Return Insert("INSERT INTO falcon.colaborador (sigla, descricao, id_setor) VALUES (@p0, @p0, @p1)", pSigla, If(pSetor = 0, idbl_Adm, pSetor))
    End Function

    Private Shared Function Png(ByVal pColor As Color) As Byte()
        ' A 4 by 4 bitmap filled with one colour and encoded as PNG bytes; any pixel read back,
        ' such as (1, 1), must then have that colour whatever path the image took.
        Using vImage As New Bitmap(4, 4), vStream As New MemoryStream
            Graphics.FromImage(vImage).Clear(pColor)
            vImage.Save(vStream, Imaging.ImageFormat.Png)
            Return vStream.ToArray
        End Using
    End Function

    <Test>
    Public Sub Open_Without_Id_Starts_A_New_Record_With_The_Default_Rows()
        ' Open_Form passes no Id, so the constructor parameter named Id receives 0, as when the
        ' program starts with no second argument.
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo("0"))
        Assert.That({vForm.Txt_Id_Setor.Text, vForm.Txt_Sg_Setor.Text, vForm.Txt_Ds_Profissao.Text, vForm.Txt_Sg_Cbo.Text},
                    [Is].EqualTo({idbl_Adm.ToString, "ADM", "Eletricista", "7321"}))
        Assert.That(vForm.Chk_Ativo.Checked, [Is].True)
        ' SameAs checks that the placeholder object itself is shown, not just an equal image.
        Assert.That(vForm.Pbx_Imagem_Colaborador.BackgroundImage, [Is].SameAs(Clas_Objetos.CO_PictureBox_No_Image))
        ' One And expression asserts both states at once: Salvar enabled and Excluir disabled.
        Assert.That(vForm.Tsp_Barra_Opcoes_Tsb_Salvar.Enabled And Not vForm.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled, [Is].True)

        Assert.That(vForm.Cbx_Categoria_Cnh.Items.Count, [Is].EqualTo(9))
        ' Setting the category text is expected to update the help label that describes it.
        vForm.Cbx_Categoria_Cnh.Text = "C"
        Assert.That(vForm.Lbl_Ajuda_Categoria.Text, [Is].EqualTo("Veículos de carga acima de 3.500 kg."))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Salvar_Inserts_A_New_Employee_Then_Updates_The_Open_One()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        vForm.Txt_Sigla.Text = "ZE"
        vForm.Txt_Descricao.Text = "José"
        vForm.Chk_Cnh_Possui.Checked = True
        vForm.Dtp_Dt_Validade.Value = New Date(2030, 5, 1)
        vForm.Cbx_Categoria_Cnh.Text = "AB"
        vForm.Pbx_Imagem_Colaborador.Image = Clas_Main.GetImageFromBLOB(Png(Color.Red))
        ' The first Salvar on a record whose Txt_Id is 0 is expected to insert a row.
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()

        ' The table was emptied in SetUp, so MAX(id) is the row that Salvar just inserted.
        Dim vId As Long = Value("SELECT MAX(id) FROM falcon.colaborador")
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo(vId.ToString))
        Assert.That(vForm.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled, [Is].True)
        Dim vRow As DataRow = Clas_MySQL.Get_Data_Table("SELECT * FROM falcon.colaborador WHERE id = @p0", vId).Rows(0)
        ' The sector was never set on the form, so the stored id_setor must be the ADM default;
        ' cnh_possui is expected stored as 1.
        Assert.That({vRow("descricao"), vRow("cnh_possui"), vRow("dt_validade"), vRow("categoria_cnh"), vRow("id_setor")},
                    [Is].EqualTo(New Object() {"José", 1, New Date(2030, 5, 1), "AB", idbl_Adm}))
        ' A non-null image decoded from the stored blob shows that the photo was written.
        Assert.That(Clas_Main.GetImageFromBLOB(vRow("imagem_colaborador")), [Is].Not.Null)

        vForm.Txt_Descricao.Text = "José da Silva"
        ' A second Salvar on the same form must update the row it inserted: the count stays at 1
        ' and only descricao changes.
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Assert.That(Value("SELECT COUNT(*) FROM falcon.colaborador"), [Is].EqualTo(1))
        Assert.That(Value("SELECT descricao FROM falcon.colaborador WHERE id = @p0", vId), [Is].EqualTo("José da Silva"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Open_With_Id_Shows_The_Employee_With_Its_Sub_Tables_And_Photo()
        ' The row is written directly in SQL with the MAN sector, the cbo, category C and a blue
        ' photo, so everything the form shows comes from its own loading.
        Dim vId As Long = Insert("INSERT INTO falcon.colaborador (sigla, id_setor, id_cbo, categoria_cnh, imagem_colaborador) VALUES ('ZE', @p0, @p1, 'C', @p2)",
                                 idbl_Man, idbl_Cbo, Png(Color.Blue))
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(vId)
        Assert.That({vForm.Txt_Id.Text, vForm.Txt_Sigla.Text, vForm.Txt_Sg_Setor.Text, vForm.Txt_Ds_Cbo.Text, vForm.Cbx_Categoria_Cnh.Text},
                    [Is].EqualTo({vId.ToString, "ZE", "MAN", "Eletricista de manutenção", "C"}))
        ' Blue at (1, 1) shows that the photo was decoded from the stored blob.
        Assert.That(CType(vForm.Pbx_Imagem_Colaborador.Image, Bitmap).GetPixel(1, 1).ToArgb, [Is].EqualTo(Color.Blue.ToArgb))
        Assert.That(vForm.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled, [Is].True)
        vForm.Close()
    End Sub

    <Test>
    Public Sub Excluir_Asks_Then_Deletes_And_Starts_A_New_Record()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(New_Employee("ZE"))
        ' On_Dialog must be armed before the click, because PerformClick blocks inside the message
        ' box loop until the timer answers it; No must leave the row in place.
        On_Dialog(Sub(f) f.DialogResult = DialogResult.No)
        vForm.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
        Assert.That(Value("SELECT COUNT(*) FROM falcon.colaborador"), [Is].EqualTo(1))

        ' A fresh On_Dialog is needed for the second click, since each one answers only one dialog
        ' and then disposes its timer.
        On_Dialog(Sub(f) f.DialogResult = DialogResult.Yes)
        vForm.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
        Assert.That(Value("SELECT COUNT(*) FROM falcon.colaborador"), [Is].EqualTo(0))
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo("0"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Navigation_Walks_By_Id_And_Stays_At_The_Ends()
        ' The ids ascend A, B, C; the form opens on B.
        Dim vIds() As Long = {New_Employee("A"), New_Employee("B"), New_Employee("C")}
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(vIds(1))
        Dim vBar As ToolStrip = vForm.Tsp_Barra_Opcoes
        Dim vSteps As New List(Of String)
        ' Expected steps: Primeiro to A, Anterior stays on A at the start, Proximo to B, Ultimo to
        ' C, Proximo stays on C at the end.
        For Each vButton As ToolStripItem In {vForm.Tsp_Barra_Opcoes_Tsb_Primeiro, vForm.Tsp_Barra_Opcoes_Tsb_Anterior, vForm.Tsp_Barra_Opcoes_Tsb_Proximo,
                                              vForm.Tsp_Barra_Opcoes_Tsb_Ultimo, vForm.Tsp_Barra_Opcoes_Tsb_Proximo}
            vButton.PerformClick()
            vSteps.Add(vForm.Txt_Sigla.Text)
        Next
        Assert.That(vSteps, [Is].EqualTo({"A", "A", "B", "C", "C"}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Navigation_Stays_Inside_The_Owners_Criterion()
        New_Employee("A")
        New_Employee("B", idbl_Man)
        New_Employee("C")
        ' Built directly so that a third argument, an SQL condition on id_setor, can be given;
        ' only B belongs to MAN.
        Dim vForm As New Frm_Cadastro_Colaborador("", 0, "`id_setor` = " & idbl_Man)
        vForm.Show()
        vForm.Tsp_Barra_Opcoes_Tsb_Primeiro.PerformClick()
        Assert.That(vForm.Txt_Sigla.Text, [Is].EqualTo("B"))
        ' Or means the assertion holds only when both Proximo and Novo are disabled.
        Assert.That(vForm.Tsp_Barra_Opcoes_Tsb_Proximo.Enabled Or vForm.Tsp_Barra_Opcoes_Tsb_Novo.Enabled, [Is].False)
        vForm.Close()
    End Sub

    <Test>
    Public Sub Txt_Id_Enter_And_Localizar_Open_An_Employee()
        Dim vA As Long = New_Employee("A")
        New_Employee("B")
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        vForm.Txt_Id.Text = vA.ToString
        ' Press_Key raises OnKeyDown through reflection, as a real Enter in the box would.
        Press_Key(vForm.Txt_Id, Keys.Enter)
        Assert.That(vForm.Txt_Sigla.Text, [Is].EqualTo("A"))

        ' The answer filters the search by sigla B, runs the search and selects the first row
        ' found.
        On_Dialog(Sub(f) Choose_In_Search(f, "sigla", "B"))
        vForm.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        Assert.That(vForm.Txt_Sigla.Text, [Is].EqualTo("B"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Txt_Id_Enter_With_An_Unknown_Id_Keeps_The_Open_Employee()
        Dim vA As Long = New_Employee("A")
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(vA)
        vForm.Txt_Id.Text = "999"
        ' An unknown id is expected to restore the open employee's id and keep its fields.
        Press_Key(vForm.Txt_Id, Keys.Enter)
        Assert.That({vForm.Txt_Id.Text, vForm.Txt_Sigla.Text}, [Is].EqualTo({vA.ToString, "A"}))
        vForm.Txt_Sigla.Text = "B"
        ' Salvar must still update A rather than insert, which shows the form stayed on A.
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Assert.That(Value("SELECT sigla FROM falcon.colaborador WHERE id = @p0", vA), [Is].EqualTo("B"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Open_With_An_Unknown_Id_Starts_A_New_Record()
        ' An Id with no row is expected to fall back to a new record with its defaults, including
        ' the ADM sector.
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(999)
        Assert.That({vForm.Txt_Id.Text, vForm.Txt_Sg_Setor.Text}, [Is].EqualTo({"0", "ADM"}))
        Assert.That(vForm.Tsp_Barra_Opcoes_Tsb_Excluir.Enabled, [Is].False)
        vForm.Close()
    End Sub

    <Test>
    Public Sub An_Employee_With_No_Cnh_Category_Shows_None_And_Novo_Clears_It()
        ' A has category C, while B, made by New_Employee, has none, so moving from A to B shows
        ' whether C is wrongly carried over.
        Dim vA As Long = Insert("INSERT INTO falcon.colaborador (sigla, categoria_cnh) VALUES ('A', 'C')")
        New_Employee("B")
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(vA)
        Assert.That(vForm.Cbx_Categoria_Cnh.Text, [Is].EqualTo("C"))
        vForm.Tsp_Barra_Opcoes_Tsb_Proximo.PerformClick()
        Assert.That({vForm.Txt_Sigla.Text, vForm.Cbx_Categoria_Cnh.Text, vForm.Lbl_Ajuda_Categoria.Text}, [Is].EqualTo({"B", "", ""}))

        vForm.Tsp_Barra_Opcoes_Tsb_Anterior.PerformClick()
        ' Novo is pressed while A, with category C, is open, so the combo and label must be
        ' cleared, not left from A.
        vForm.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        Assert.That({vForm.Cbx_Categoria_Cnh.Text, vForm.Lbl_Ajuda_Categoria.Text}, [Is].EqualTo({"", ""}))
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' Val of Txt_Id gives the id of the row just saved; an empty category must be stored as
        ' NULL, not as an empty string.
        Assert.That(Value("SELECT categoria_cnh FROM falcon.colaborador WHERE id = @p0", Val(vForm.Txt_Id.Text)), [Is].EqualTo(DBNull.Value))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Padrao_Makes_The_Open_Employee_The_Only_Default()
        Dim vA As Long = Insert("INSERT INTO falcon.colaborador (sigla, padrao) VALUES ('A', 1)")
        Dim vB As Long = New_Employee("B")
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(vB)
        vForm.Tsp_Barra_Opcoes_Tsb_Padrao.PerformClick()
        ' GROUP_CONCAT lists every id with padrao = 1, so the result must equal B's id alone,
        ' meaning A's flag was cleared.
        Assert.That(Value("SELECT GROUP_CONCAT(id) FROM falcon.colaborador WHERE padrao = 1"), [Is].EqualTo(vB.ToString))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Imprimir_Previews_The_Caption_And_Value_Of_Each_Field()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)(New_Employee("ZE"))
        Dim vPages As Integer = 0
        On_Dialog(Sub(f)
                      Dim vDocument As Printing.PrintDocument = CType(f, PrintPreviewDialog).Document
                      ' A PreviewPrintController renders the pages in memory; Print then raises
                      ' PrintPage once per page, which the handler counts.
                      vDocument.PrintController = New Printing.PreviewPrintController
                      AddHandler vDocument.PrintPage, Sub(s, e) vPages += 1
                      vDocument.Print()
                      f.Close()
                  End Sub)
        vForm.Tsp_Barra_Opcoes_Tsb_Imprimir.PerformClick()
        ' vPages is set inside the dialog's loop and read only after PerformClick has returned.
        Assert.That(vPages, [Is].EqualTo(1))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Sub_Table_Id_Enter_Fills_Its_Row_And_An_Unknown_Id_Clears_It()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        vForm.Txt_Id_Setor.Text = idbl_Man.ToString
        Press_Key(vForm.Txt_Id_Setor, Keys.Enter)
        ' Only the sector's sigla and description may change; Txt_Sigla stays empty.
        Assert.That({vForm.Txt_Sg_Setor.Text, vForm.Txt_Ds_Setor.Text, vForm.Txt_Sigla.Text}, [Is].EqualTo({"MAN", "Manutenção", ""}))

        vForm.Txt_Id_Setor.Text = "999"
        Press_Key(vForm.Txt_Id_Setor, Keys.Enter)
        Assert.That({vForm.Txt_Sg_Setor.Text, vForm.Txt_Ds_Setor.Text}, [Is].EqualTo({"", ""}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Sub_Table_Arrows_Step_Through_The_Active_Rows()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        Dim vSteps As New List(Of String)
        ' Starting on the default ADM, the expected steps are: MAN, skipping the inactive OPE; MAN
        ' again at the end; Pri to ADM; Ant stays on ADM; Ult to MAN.
        For Each vButton As Button In {vForm.Btn_Reg_Prox_Setor, vForm.Btn_Reg_Prox_Setor, vForm.Btn_Reg_Pri_Setor, vForm.Btn_Reg_Ant_Setor, vForm.Btn_Reg_Ult_Setor}
            vButton.PerformClick()
            vSteps.Add(vForm.Txt_Sg_Setor.Text)
        Next
        Assert.That(vSteps, [Is].EqualTo({"MAN", "MAN", "ADM", "ADM", "MAN"}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Sub_Table_Localiza_Picks_A_Row_And_Cadastro_Saves_The_Grids_Changes()
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        On_Dialog(Sub(f) Choose_In_Search(f, "sigla", "7321"))
        ' The cbo id box is emptied first, so the id found afterwards can only have come from the
        ' search.
        vForm.Txt_Id_Cbo.Text = ""
        vForm.Btn_Localiza_Cbo.PerformClick()
        Assert.That(vForm.Txt_Id_Cbo.Text, [Is].EqualTo(idbl_Cbo.ToString))

        On_Dialog(Sub(f)
                      Dim vSearch As Frm_Pesquisa = CType(f, Frm_Pesquisa)
                      ' The test relies on the first grid row being ADM, the lowest sector id.
                      vSearch.Dwg_Pesquisa.Rows(0).Cells("descricao").Value = "Administração geral"
                      vSearch.Btn_Salvar.PerformClick()
                      vSearch.Close()
                  End Sub)
        vForm.Btn_Cadastro_Setor.PerformClick()
        Assert.That(Value("SELECT descricao FROM falcon.setor WHERE id = @p0", idbl_Adm), [Is].EqualTo("Administração geral"))
        ' Besides the stored row, the form's own sector description is expected to show the edit.
        Assert.That(vForm.Txt_Ds_Setor.Text, [Is].EqualTo("Administração geral"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Cadastro_Adds_Two_Rows_To_The_Grid_And_Stores_Them_With_No_Blank_Row()
        ' PED makes two rows already stored, so the grid should end with four.
        Insert("INSERT INTO falcon.profissao (sigla, descricao) VALUES ('PED', 'Pedreiro')")
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        Dim vShown As Integer = 0
        On_Dialog(Sub(f)
                      Dim vSearch As Frm_Pesquisa = CType(f, Frm_Pesquisa)
                      For Each vSigla As String In {"MOT", "AUX"}
                          vSearch.Btn_Novo.PerformClick()
                          ' BeginEdit opens an editor on the current cell of the new row, and its
                          ' EditingControl receives the sigla.
                          vSearch.Dwg_Pesquisa.BeginEdit(True)
                          vSearch.Dwg_Pesquisa.EditingControl.Text = vSigla
                      Next
                      vSearch.Btn_Salvar.PerformClick()
                      vShown = vSearch.Dwg_Pesquisa.Rows.Count
                      vSearch.Close()
                  End Sub)
        vForm.Btn_Cadastro_Profissao.PerformClick()
        Assert.That(Value("SELECT GROUP_CONCAT(sigla ORDER BY id) FROM falcon.profissao"), [Is].EqualTo("ELE,PED,MOT,AUX"))
        ' Four rows, ELE, PED, MOT and AUX, mean that no blank new row is left in the grid after
        ' saving.
        Assert.That(vShown, [Is].EqualTo(4))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Double_Click_On_The_Photo_Loads_An_Image_File()
        Dim vFile As String = Path.Combine(Path.GetTempPath(), "falcon_foto.png")
        File.WriteAllBytes(vFile, Png(Color.Green))
        Dim vForm As Frm_Cadastro_Colaborador = Open_Form(Of Frm_Cadastro_Colaborador)()
        On_Dialog(Sub(f)
                      ' The one ComboBox with DropDown style is taken as the editable file-name
                      ' box of the open-file dialog; the path is typed there and the accept button
                      ' clicked.
                      f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = vFile
                      f.AcceptButton.PerformClick()
                  End Sub)
        ' No user can double-click in a test, so the protected OnDoubleClick is invoked directly.
        Raise(vForm.Pbx_Imagem_Colaborador, "OnDoubleClick", EventArgs.Empty)
        Assert.That(CType(vForm.Pbx_Imagem_Colaborador.Image, Bitmap).GetPixel(1, 1).ToArgb, [Is].EqualTo(Color.Green.ToArgb))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Keys_Drive_The_Bar_And_Closing_Calls_The_Owners_Method()
        ' The owner form records which form closed through it in Closed_Form.
        Dim vOwner As New Tests_Comercial.Frm_Lista_Teste With {.Name = "Frm_Lista_Teste"}
        vOwner.Show()
        ' The single argument names a method of the owner that closing is expected to call.
        Dim vForm As New Frm_Cadastro_Colaborador("Exclude_Form_List")
        vForm.Show(vOwner)
        vForm.Txt_Sigla.Text = "ZE"
        ' The keys are raised on the form itself: Ctrl+S is expected to save and Ctrl+N to clear
        ' the fields for a new record.
        Press_Key(vForm, Keys.Control Or Keys.S)
        Assert.That(Value("SELECT sigla FROM falcon.colaborador"), [Is].EqualTo("ZE"))
        Press_Key(vForm, Keys.Control Or Keys.N)
        Assert.That(vForm.Txt_Sigla.Text, [Is].EqualTo(""))
        Press_Key(vForm, Keys.Escape)
        ' Escape is expected to close the form and report this form to the owner.
        Assert.That(vOwner.Closed_Form, [Is].SameAs(vForm))
        vOwner.Close()
    End Sub

End Class
