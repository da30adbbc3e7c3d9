''' <summary>The rules of the support and dictionary libraries that the jobs rest on.</summary>
<TestFixture>
Public Class Tests_Regras

    <Test>
    Public Sub Set_String_MySql_Escapes_Quotes_And_Backslashes()
        ' Each quote and backslash gets a backslash before it; True also wraps the result in
        ' single quotes.
        Assert.That(Clas_Main.Set_String_MySql("d'a\b", False), [Is].EqualTo("d\'a\\b"))
        Assert.That(Clas_Main.Set_String_MySql("d'a", True), [Is].EqualTo("'d\'a'"))
    End Sub

    <Test>
    Public Sub GetImageFromBLOB_Gives_Nothing_For_No_Image()
        ' Bytes that aren't an image and DBNull both give Nothing.
        Assert.That(Clas_Main.GetImageFromBLOB(New Byte() {1, 2, 3}), [Is].Null)
        Assert.That(Clas_Main.GetImageFromBLOB(DBNull.Value), [Is].Null)
    End Sub

    <Test>
    Public Sub Valid_Exist_Column_Name_Is_False_For_A_Missing_Column()
        Assert.That(Clas_MySQL.Valid_Exist_Column_Name("falcon", "vw_un_consumidor_sit_pos_vip", "complemento_logradouro"), [Is].True)
        Assert.That(Clas_MySQL.Valid_Exist_Column_Name("falcon", "vw_un_consumidor_sit_pos_vip", "nao_existe"), [Is].False)
    End Sub

    <Test>
    Public Sub Get_Ponto_Notavel_Replaces_A_Virtual_Landmark_By_The_Nearest_Real_One()
        ' This fixture has no SetUp, so the test clears the database itself.
        Clear_Database()
        Dim vVirtual As Long = Insert("INSERT INTO falcon.tipo_ponto_notavel (sigla, `virtual`) VALUES ('V', 1)")
        Dim vReal As Long = Insert("INSERT INTO falcon.tipo_ponto_notavel (sigla, `virtual`) VALUES ('R', 0)")
        Dim vPoint As Long = Insert("INSERT INTO falcon.ponto_notavel (sigla, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('P', @p0, 10, 10)", vVirtual)
        ' NV lies closer to P than Near does but is virtual, so it must be passed over.
        Insert("INSERT INTO falcon.ponto_notavel (sigla, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('NV', @p0, 10, 11)", vVirtual)
        Insert("INSERT INTO falcon.ponto_notavel (sigla, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('Far', @p0, 50, 50)", vReal)
        Dim vNear As Long = Insert("INSERT INTO falcon.ponto_notavel (sigla, id_tipo_ponto_notavel, r_nox, r_noy) VALUES ('Near', @p0, 12, 12)", vReal)

        Assert.That(Clas_Pad_Pesq.Get_Tipo_Ponto_Notavel_Virtual(vPoint), [Is].True)
        Assert.That(Clas_Pad_Pesq.Get_Tipo_Ponto_Notavel_Virtual(vNear), [Is].False)
        ' Near at (12,12) lies closer than Far at (50,50), whether measured from P or from (0,0),
        ' so it is returned.
        Assert.That(Clas_Pad_Pesq.Get_Ponto_Notavel(vPoint, 0, 0), [Is].EqualTo(vNear))
        ' From (49,49), Far at (50,50) is closer than Near, so the two numbers move the search
        ' away from Near.
        Assert.That(Clas_Pad_Pesq.Get_Ponto_Notavel(vPoint, 49, 49), [Is].Not.EqualTo(vNear))
    End Sub

End Class
