''' <summary>The service order, driven through the form as the start creates it.</summary>
<TestFixture>
Public Class Tests_Operacao_Os

    ''' <summary>
    ''' Ids of the four service types inserted in SetUp; idbl_Inativo is inserted between idbl_Dias
    ''' and idbl_Horas so the arrow test can show it is skipped.
    ''' </summary>
    Private idbl_Dias, idbl_Horas, idbl_Zero, idbl_Inativo As Long
    ''' <summary>
    ''' Fixed opening time, 10 Jan 2026 10:00, so each expected deadline is an exact day and hour.
    ''' </summary>
    Private ReadOnly idt_Abertura As New Date(2026, 1, 10, 10, 0, 0)

    <SetUp>
    Public Sub SetUp()
        Clear_Database()
        Dim vD As Long = Insert("INSERT INTO falcon.tipo_prazo (sigla, descricao) VALUES ('D', 'Dias')")
        Dim vH As Long = Insert("INSERT INTO falcon.tipo_prazo (sigla, descricao) VALUES ('H', 'Horas')")
        ' prazo_bt_urbano and prazo_bt_rural come from @p3 and @p4, while the MT deadlines are 6
        ' and 8 for every type; LIG counts 4 urban and 2 rural days, EMG 5 urban and 3 rural
        ' hours, SEM zero.
        Const vSQL As String = "INSERT INTO falcon.tipo_servico (sigla, descricao, ativo, prazo_bt_urbano, prazo_bt_rural, prazo_mt_urbano, prazo_mt_rural, id_tipo_prazo) VALUES (@p0, @p1, @p2, @p3, @p4, 6, 8, @p5)"
        idbl_Dias = Insert(vSQL, "LIG", "Ligação", 1, 4, 2, vD)
        idbl_Inativo = Insert(vSQL, "OLD", "Antigo", 0, 1, 1, vD)
        idbl_Horas = Insert(vSQL, "EMG", "Emergência", 1, 5, 3, vH)
        idbl_Zero = Insert(vSQL, "SEM", "Sem prazo", 1, 0, 0, vH)
    End Sub

    ''' <summary>
    ''' Region defaults to 1, which the deadline test treats as urban, while 3 gives the rural
    ''' deadline.
    ''' </summary>
    Private Function New_Consumer(ByVal pNome As String, Optional ByVal pRegiao As Integer = 1, Optional ByVal pPonto As Object = Nothing,
                                  Optional ByVal pLigacao As Object = Nothing) As Long
        ' Nothing for the landmark or the connection date becomes DBNull, so those columns are
        ' stored as NULL.
        Return Insert("INSERT INTO falcon.un_consumidor (nome, dt_ligacao, id_uf, sg_uf, ds_uf, ds_cidade, complemento_logradouro, id_regiao, sg_regiao, " &
                      "id_ponto_notavel, sg_ponto_notavel) VALUES (@p0, @p1, 11, 'RO', 'Rondônia', 'Ji-Paraná', 'Fundos', @p2, 'R', @p3, 'PN')",
                      pNome, If(pLigacao, DBNull.Value), pRegiao, If(pPonto, DBNull.Value))
    End Function

    Private Shared Sub Choose_Service(ByVal pForm As Frm_Operacao_Os, ByVal pId As Long)
        pForm.Txt_Id_Tipo_Servico.Text = pId.ToString
        ' The service type loads on Enter in the id box, so the text is set first and the key
        ' pressed after.
        Press_Key(pForm.Txt_Id_Tipo_Servico, Keys.Enter)
    End Sub

    Private Shared Function Grid(ByVal pForm As Frm_Operacao_Os) As DataGridView
        Return Find(Of DataGridView)(pForm, "Dwg_Vw_Un_Consumidor_Sit_Pos_Vip")
    End Function

    ''' <summary>Searches every consumer and double-clicks the row of consumer pId.</summary>
    Private Shared Sub Double_Click_Consumer(ByVal pForm As Frm_Operacao_Os, ByVal pId As Long)
        pForm.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.SelectedIndex = 0
        pForm.Btn_Un_Consumidor_Pesquisar.PerformClick()
        ' First throws if the search didn't list pId, failing the test at this point.
        Dim vRow As DataGridViewRow = Grid(pForm).Rows.Cast(Of DataGridViewRow).First(Function(r) CLng(r.Cells("id").Value) = pId)
        ' Clearing first leaves only the target row selected when the double-click fires.
        Grid(pForm).ClearSelection()
        vRow.Selected = True
        ' OnCellDoubleClick is protected on DataGridView, so it is reached through Raise by name.
        Raise(Grid(pForm), "OnCellDoubleClick", New DataGridViewCellEventArgs(0, vRow.Index))
    End Sub

    Private Shared Sub Choose_Filter(ByVal pForm As Frm_Operacao_Os, ByVal pColumn As String)
        pForm.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.SelectedItem = pForm.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Items.Cast(Of Mod_Principal.Item_ComboBoxFilter).First(Function(i) i.Column_Name = pColumn)
    End Sub

    <Test>
    Public Sub Consumer_Search_Shows_All_Rows_Those_Of_A_Text_Or_Those_Between_Two_Dates()
        New_Consumer("Ana", pLigacao:=New Date(2026, 1, 5))
        New_Consumer("Bia", pLigacao:=New Date(2026, 1, 10))
        New_Consumer("Ana", pLigacao:=New Date(2026, 1, 20))
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)()

        vForm.Btn_Un_Consumidor_Pesquisar.PerformClick()
        Assert.That(Grid(vForm).Rows.Count, [Is].EqualTo(3))

        Choose_Filter(vForm, "nome")
        ' A text column enables the criterion box and disables the date pickers; a date column
        ' turns this around.
        Assert.That(vForm.Txt_Un_Consumidor_Criterio_Pesquisa.Enabled And Not vForm.Dtp_Un_Consumidor_Periodo_Ini.Enabled, [Is].True)
        vForm.Txt_Un_Consumidor_Criterio_Pesquisa.Text = "Ana"
        vForm.Btn_Un_Consumidor_Pesquisar.PerformClick()
        Assert.That(Grid(vForm).Rows.Count, [Is].EqualTo(2))

        Choose_Filter(vForm, "dt_ligacao")
        Assert.That(vForm.Dtp_Un_Consumidor_Periodo_Ini.Enabled And Not vForm.Txt_Un_Consumidor_Criterio_Pesquisa.Enabled, [Is].True)
        ' Ana on 5 Jan is kept although the start is 15:00 that day, and Ana on 20 Jan is left
        ' out, so the start's time of day does not cut off that first date.
        vForm.Dtp_Un_Consumidor_Periodo_Ini.Value = New Date(2026, 1, 5, 15, 0, 0)
        vForm.Dtp_Un_Consumidor_Periodo_Fim.Value = New Date(2026, 1, 10, 8, 0, 0)
        vForm.Btn_Un_Consumidor_Pesquisar.PerformClick()
        Assert.That(Grid(vForm).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("nome").Value), [Is].EqualTo({"Ana", "Bia"}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Double_Click_Fills_The_Reference_Point_And_The_Deadline_Of_Its_Region()
        Dim vRural As Long = New_Consumer("Rural", 3)
        Dim vUrbano As Long = New_Consumer("Urbano", 1)
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)()
        vForm.Dtp_Dt_Abertura.Value = idt_Abertura
        Dim vSeen As New List(Of String)
        ' Each tuple pairs a service type with a consumer; the deadline and the limit are read
        ' after each double-click.
        For Each vCase In {Tuple.Create(idbl_Dias, vRural), Tuple.Create(idbl_Dias, vUrbano), Tuple.Create(idbl_Horas, vUrbano), Tuple.Create(idbl_Zero, vUrbano)}
            Choose_Service(vForm, vCase.Item1)
            Double_Click_Consumer(vForm, vCase.Item2)
            ' Recorded as deadline, then day and hour of the limit: LIG rural gives 2 days, 10 Jan
            ' 10:00 to 12 Jan 10h; EMG urban adds 5 hours to reach 15h; SEM's 0 becomes 30 hours,
            ' reaching 11 Jan 16h.
            vSeen.Add(vForm.Txt_Prazo_Padrao.Text & " " & vForm.Dtp_Dt_Limite.Value.ToString("dd HH"))
        Next
        ' Rural in days, urban in days, urban in hours, and a zero deadline that becomes 30 hours.
        Assert.That(vSeen, [Is].EqualTo({"2 12 10", "4 14 10", "5 10 15", "30 11 16"}))
        Assert.That({vForm.Txt_Sg_Cep_Uf.Text, vForm.Txt_Ds_Cep_Cidade.Text, vForm.Txt_Complemento_Logradouro.Text, vForm.Txt_Id_Regiao.Text},
                    [Is].EqualTo({"RO", "Ji-Paraná", "Fundos", "1"}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Double_Click_Replaces_A_Virtual_Landmark_By_The_Nearest_Real_One()
        ' Type V is virtual and R real; the consumer's landmark POSTE is of the virtual type.
        Dim vVirtual As Long = Insert("INSERT INTO falcon.tipo_ponto_notavel (sigla, `virtual`) VALUES ('V', 1)")
        Dim vReal As Long = Insert("INSERT INTO falcon.tipo_ponto_notavel (sigla, `virtual`) VALUES ('R', 0)")
        Dim vPoint As Long = Insert("INSERT INTO falcon.ponto_notavel (sigla, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('POSTE', @p0, 1000, 10)", vVirtual)
        ' IGR is the only real landmark, so it is the nearest; its coordinates show in the
        ' #,###0.000 format.
        Dim vNear As Long = Insert("INSERT INTO falcon.ponto_notavel (sigla, descricao, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('IGR', 'Igreja', @p0, 1200.5, 12)", vReal)
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)()
        Double_Click_Consumer(vForm, New_Consumer("Ana", 1, vPoint))
        Assert.That({vForm.Txt_Id_Ponto_Notavel.Text, vForm.Txt_Sg_Ponto_Notavel.Text, vForm.Txt_Ds_Ponto_Notavel.Text, vForm.Txt_F_Nox.Text, vForm.Txt_F_Noy.Text},
                    [Is].EqualTo({vNear.ToString, "IGR", "Igreja", Format(1200.5, "#,###0.000"), Format(12, "#,###0.000")}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Tipo_Servico_Id_Enter_Fills_Its_Deadlines_Arrows_Skip_Inactive_And_Unknown_Clears()
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)()
        ' Txt_Prazo_Mt_Rural shows 8, the MT rural value given to every type in SetUp.
        Choose_Service(vForm, idbl_Dias)
        Assert.That({vForm.Txt_Sg_Tipo_Servico.Text, vForm.Txt_Ds_Tipo_Servico.Text, vForm.Txt_Prazo_Bt_Urbano.Text, vForm.Txt_Prazo_Mt_Rural.Text, vForm.Txt_Sg_Tipo_Prazo.Text},
                    [Is].EqualTo({"LIG", "Ligação", "4", "8", "D"}))

        ' Next from LIG passes over the inactive OLD, inserted between them, and lands on EMG.
        vForm.Btn_Reg_Prox_Tipo_Servico.PerformClick()
        Assert.That(vForm.Txt_Id_Tipo_Servico.Text, [Is].EqualTo(idbl_Horas.ToString))
        vForm.Btn_Reg_Ult_Tipo_Servico.PerformClick()
        Assert.That(vForm.Txt_Sg_Tipo_Servico.Text, [Is].EqualTo("SEM"))

        ' An id with no service type empties the fields instead of keeping the previous type's.
        Choose_Service(vForm, 999)
        Assert.That({vForm.Txt_Sg_Tipo_Servico.Text, vForm.Txt_Prazo_Bt_Urbano.Text, vForm.Txt_Sg_Tipo_Prazo.Text}, [Is].EqualTo({"", "", ""}))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Salvar_Inserts_Then_Updates_And_The_Order_Opens_Again_As_Saved()
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)()
        ' Novo starts an unsaved order, so the first Salvar inserts.
        vForm.Tsp_Barra_Opcoes_Tsb_Novo.PerformClick()
        vForm.Dtp_Dt_Abertura.Value = idt_Abertura.AddHours(5)
        Choose_Service(vForm, idbl_Dias)
        ' Region 3 makes the standard deadline LIG's rural 2 days.
        Double_Click_Consumer(vForm, New_Consumer("Ana", 3))
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        Dim vId As Long = Value("SELECT MAX(id) FROM falcon.operacao_os")
        ' After the insert, Txt_Id holds the new row's id, and the next Salvar then updates that
        ' row.
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo(vId.ToString))

        vForm.Txt_Complemento_Logradouro.Text = "Frente"
        vForm.Tsp_Barra_Opcoes_Tsb_Salvar.PerformClick()
        ' Still one row, so the second Salvar updated the order instead of inserting another.
        Assert.That(Value("SELECT COUNT(*) FROM falcon.operacao_os"), [Is].EqualTo(1))
        vForm.Close()

        Dim vOpened As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)(vId)
        Assert.That({vOpened.Txt_Id.Text, vOpened.Txt_Sg_Tipo_Servico.Text, vOpened.Txt_Prazo_Bt_Rural.Text, vOpened.Txt_Prazo_Padrao.Text, vOpened.Txt_Ds_Cep_Cidade.Text,
                     vOpened.Txt_Complemento_Logradouro.Text, vOpened.Txt_Sg_Regiao.Text},
                    [Is].EqualTo({vId.ToString, "LIG", "2", "2", "Ji-Paraná", "Frente", "R"}))
        ' 15:00 on 10 Jan plus the 2 rural days gives 12 Jan 15:00.
        Assert.That(vOpened.Dtp_Dt_Limite.Value, [Is].EqualTo(idt_Abertura.AddHours(5).AddDays(2)))
        ' An afternoon opening shows in 24-hour time.
        Assert.That(vOpened.Dtp_Dt_Abertura.Text, [Is].EqualTo("10/01/2026 15:00:00"))
        Assert.That(vOpened.Cbx_Vw_Un_Consumidor_Sit_Pos_Vip.Items.Count, [Is].GreaterThan(1))
        vOpened.Close()
    End Sub

    <Test>
    Public Sub Navigation_Txt_Id_And_Localizar_Open_An_Order()
        ' Three orders told apart by their complement text OS1, OS2 and OS3; the form opens on the
        ' second.
        Dim vIds() As Long = {1, 2, 3}.Select(Function(i) Insert("INSERT INTO falcon.operacao_os (complemento_logradouro) VALUES (@p0)", "OS" & i)).ToArray
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)(vIds(1))
        Dim vSteps As New List(Of String)
        For Each vButton As ToolStripItem In {vForm.Tsp_Barra_Opcoes_Tsb_Anterior, vForm.Tsp_Barra_Opcoes_Tsb_Anterior, vForm.Tsp_Barra_Opcoes_Tsb_Ultimo,
                                              vForm.Tsp_Barra_Opcoes_Tsb_Proximo, vForm.Tsp_Barra_Opcoes_Tsb_Primeiro}
            vButton.PerformClick()
            vSteps.Add(vForm.Txt_Complemento_Logradouro.Text)
        Next
        ' Anterior from OS2 reaches OS1 and stays there at the first order; Ultimo then Proximo
        ' stay on OS3; Primeiro returns to OS1.
        Assert.That(vSteps, [Is].EqualTo({"OS1", "OS1", "OS3", "OS3", "OS1"}))

        vForm.Txt_Id.Text = vIds(1).ToString
        Press_Key(vForm.Txt_Id, Keys.Enter)
        Assert.That(vForm.Txt_Complemento_Logradouro.Text, [Is].EqualTo("OS2"))
        ' An id with no order puts back the id of the order still shown.
        vForm.Txt_Id.Text = "999"
        Press_Key(vForm.Txt_Id, Keys.Enter)
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo(vIds(1).ToString))

        ' The handler is set before the click because Localizar opens a dialog; it searches
        ' complemento_logradouro for OS3.
        On_Dialog(Sub(f) Choose_In_Search(f, "complemento_logradouro", "OS3"))
        vForm.Tsp_Barra_Opcoes_Tsb_Localizar.PerformClick()
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo(vIds(2).ToString))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Navigation_Stays_Inside_The_Owners_Criterion()
        Insert("INSERT INTO falcon.operacao_os (id_sub) VALUES (1), (2), (1)")
        ' The third argument is a criterion that limits navigation; the assertion relies on the
        ' second inserted row having id 2.
        Dim vForm As New Frm_Operacao_Os("", 0, "`id_sub` = 2")
        vForm.Show()
        vForm.Tsp_Barra_Opcoes_Tsb_Ultimo.PerformClick()
        ' Ultimo stops at id 2, the only row with id_sub 2, instead of the third row.
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo("2"))
        vForm.Close()
    End Sub

    <Test>
    Public Sub Excluir_Asks_Then_Deletes_And_Fechar_Closes()
        Dim vForm As Frm_Operacao_Os = Open_Form(Of Frm_Operacao_Os)(Insert("INSERT INTO falcon.operacao_os (id_sub) VALUES (1)"))
        ' The confirmation is answered Yes in advance, so Excluir goes on to delete.
        On_Dialog(Sub(f) f.DialogResult = DialogResult.Yes)
        vForm.Tsp_Barra_Opcoes_Tsb_Excluir.PerformClick()
        Assert.That(Value("SELECT COUNT(*) FROM falcon.operacao_os"), [Is].EqualTo(0))
        Assert.That(vForm.Txt_Id.Text, [Is].EqualTo("0"))
        vForm.Tsp_Barra_Opcoes_Tsb_Fechar.PerformClick()
        Assert.That(vForm.Visible, [Is].False)
    End Sub

End Class
