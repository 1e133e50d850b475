''' <summary>
''' Checks that the typed dataset stores and relates one row per table and keeps it through copying.
''' Fill adds a row to each table, with keys chosen so the person, object-in-sign, house, sexuality
''' and sign-to-sign rows all point at the one sign, sex and place. Check reads every value back
''' through typed properties or column indexers, and follows each relation from both ends. The fact
''' runs Check on a fresh fill. The theory runs it on copies made by XML with schema, by Clone plus
''' Merge, and by binary serialization.
''' </summary>
Public Class AstrologiaDataSetTests

    ''' <summary>
    ''' There is one value per Signs column, 34 in all, in the order AddSignsRow takes them and
    ''' Check lists the properties. A new column therefore needs an entry at the same place in both
    ''' calls. The values mix strings, byte arrays, integers, bytes and a Boolean to exercise each
    ''' column type.
    ''' </summary>
    Private Shared ReadOnly SignValues As Object() = {"Ariete", "d", New Byte() {1}, 255, 7, "A", CByte(1), CByte(2), CByte(3), True, "at", "cp", "cn", "pf", "Marte", "Martedi", "9", "Rosso", "pi", New Byte() {2}, "fi", New Byte() {3}, "me", New Byte() {4}, "es", "an", "lu", "al", "am", "la", "ab", "lo", "mi", "ca"}

    Private Shared Function Fill() As Bradaza2008.AstrologiaDataSet
        Dim ds As New Bradaza2008.AstrologiaDataSet
        Dim v = SignValues
        ' Values are passed by position as Objects and converted to each parameter's type at run
        ' time.
        Dim sign = ds.Signs.AddSignsRow(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25), v(26), v(27), v(28), v(29), v(30), v(31), v(32), v(33))
        ' Sex ID 1 is what the person and sexuality rows below refer to.
        ds.Sex.AddSexRow(1, "F")
        Dim place As Bradaza2008.AstrologiaDataSet.PlacesRow = ds.Places.NewRow()
        place(ds.Places.IDColumn) = 8
        ' Single and Short literals make the boxed values compared in Check match the column
        ' types. A Double 41.9 would not equal the stored Single.
        place.Name = "Roma" : place.Longitude = 12.5F : place.Latitude = 41.9F : place.GreenwichDifference = 1S
        ds.Places.Rows.Add(place)
        ' The first two columns get 8 and 1, which Check finds as the one child of place 8 and of
        ' sex 1.
        ds.Persons.Rows.Add(8, 1)
        Dim inSign = ds.ObjectInSign.NewObjectInSignRow()
        ' IDSign comes from the added sign so the relation resolves. Type is read back as a Byte.
        inSign.IDObject = 3 : inSign.IDSign = sign.IDSign : inSign.Type = 4 : inSign.Description = "o" : inSign.Argument = 5
        ds.ObjectInSign.Rows.Add(inSign)
        ds.HouseInSign.AddHouseInSignRow(2, sign, "h")
        ' Rows.Add returns the untyped row, narrowed to the typed one so the last two fields can
        ' be set.
        Dim sexuality As Bradaza2008.AstrologiaDataSet.SignSexualityRow = ds.SignSexuality.Rows.Add(sign.IDSign, 1, "ds", "se", "ze")
        sexuality.ComeConquistare = "cc" : sexuality.ComeLasciare = "cl"
        ' The same sign sits at both ends, so each of the two sign-to-sign relations yields this
        ' row.
        ds.SignToSign.AddSignToSignRow(sign, sign, "ss")
        ds.InterpretazioniGrid.AddInterpretazioniGridRow(1, New Byte() {5}, "p1", 2, New Byte() {6}, "as", 3, New Byte() {7}, "p2", "di", "ni")
        ds.OggettiGrid.AddOggettiGridRow(4, "T", New Byte() {9}, "do", "no")
        ' These rows hold only defaults; Check just counts them.
        ds.Interpretations.Rows.Add()
        ds.ObjectInHouse.Rows.Add()
        Return ds
    End Function

    Private Shared Sub Check(ByVal ds As Bradaza2008.AstrologiaDataSet)
        Dim sign = ds.Signs(0)
        ' xUnit compares the arrays element by element and byte arrays by content, so copies
        ' holding new arrays still pass.
        Assert.Equal(SignValues, New Object() {sign.Name, sign.Description, sign.Img, sign.Color, sign.IDObject, sign.Symbol, sign.Element, sign.Sex, sign.Type, sign.Visible, sign.Attinenze, sign.CaratteristichePositive, sign.CaratteristicheNegative, sign.Personaggifamosi, sign.PianetaAssociato, sign.GiornoDellaSettimana, sign.NumeroFortunato, sign.Colori, sign.Pietre, sign.PietreImg, sign.Fiori, sign.FioriImg, sign.Metalli, sign.MetalliImg, sign.Essenze, sign.Animali, sign.LuoghiConnessiAlSegno, sign.Alimentazione, sign.Amicizia, sign.Lavoro, sign.Ambizioni, sign.LatoOscuro, sign.Mitologia, sign.ConsigliAlimentari})
        Dim sex = ds.Sex.FindByIDSex(1)
        Assert.Equal("F", sex.Sex)
        Dim place As Bradaza2008.AstrologiaDataSet.PlacesRow = ds.Places.Rows(0)
        Assert.Equal(New Object() {8, "Roma", 12.5F, 41.9F, 1S}, New Object() {place(ds.Places.IDColumn), place.Name, place.Longitude, place.Latitude, place.GreenwichDifference})
        Dim person = Assert.Single(place.GetPersonsRows())
        Assert.Same(person, Assert.Single(sex.GetPersonsRows()))
        Dim inSign = Assert.Single(sign.GetObjectInSignRows())
        Assert.Equal(New Object() {3, sign.IDSign, CByte(4), "o", 5}, New Object() {inSign.IDObject, inSign.IDSign, inSign.Type, inSign.Description, inSign.Argument})
        Assert.Same(sign, inSign.SignsRow)
        Dim house = Assert.Single(sign.GetHouseInSignRows())
        Assert.Equal(New Object() {2, sign.IDSign, "h"}, New Object() {house.IDHouse, house.IDSign, house.Description})
        Assert.Same(sign, house.SignsRow)
        Dim sexuality = Assert.Single(sign.GetSignSexualityRows())
        Assert.Same(sexuality, Assert.Single(sex.GetSignSexualityRows()))
        Assert.Same(sign, sexuality.SignsRow)
        Assert.Same(sex, sexuality.SexRow)
        Assert.Equal(New Object() {"ds", "se", "ze", "cc", "cl"}, New Object() {sexuality(ds.SignSexuality.DescrizioneSegnoColumn), sexuality(ds.SignSexuality.SessualitaColumn), sexuality(ds.SignSexuality.ZoneErogeneColumn), sexuality.ComeConquistare, sexuality.ComeLasciare})
        ' These are both relations between Signs and SignToSign, each walked from the sign and
        ' from the child row.
        Dim signToSign = Assert.Single(sign._GetSignToSignRowsBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_())
        Assert.Same(signToSign, Assert.Single(sign._GetSignToSignRowsBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_()))
        Assert.Same(sign, signToSign._SignsRowBy_B1F6C0DA_D288_11D3_A293_00105A1F9B8A_)
        Assert.Same(sign, signToSign._SignsRowBy_B1F6C0DB_D288_11D3_A293_00105A1F9B8A_)
        Assert.Equal("ss", signToSign.Description)
        Dim grid As Bradaza2008.AstrologiaDataSet.InterpretazioniGridRow = ds.InterpretazioniGrid.Rows(0)
        Assert.Equal(New Object() {1, New Byte() {5}, "p1", 2, New Byte() {6}, "as", 3, New Byte() {7}, "p2", "di", "ni"}, New Object() {grid.IDPianeta1, grid.ImgPianeta1, grid.DescPianeta1, grid.IDAspetto, grid.ImgAspetto, grid.DescAspetto, grid.IDPianeta2, grid.ImgPianeta2, grid.DescPianeta2, grid.DescrizioneInt, grid.NoteInt})
        ' Lookup by the two-column key 4 and "T".
        Dim oggetto = ds.OggettiGrid.FindByIDOggettoTipoOggetto(4, "T")
        Assert.Equal(New Object() {New Byte() {9}, "do", "no"}, New Object() {oggetto(ds.OggettiGrid.ImgOggettoColumn), oggetto(ds.OggettiGrid.DescOggettoColumn), oggetto(ds.OggettiGrid.NoteOggettoColumn)})
        Assert.Equal(1, ds.Interpretations.Rows.Count)
        Assert.Equal(1, ds.ObjectInHouse.Rows.Count)
    End Sub

    <Fact>
    Public Sub Every_table_reads_back_its_row_and_every_relation_joins()
        Check(Fill())
    End Sub

    <Theory>
    <InlineData("WriteXml")>
    <InlineData("Clone")>
    <InlineData("BinaryFormatter")>
    Public Sub Copies_keep_the_typed_values_and_relations(ByVal how As String)
        Dim ds = Fill()
        Dim copy As Bradaza2008.AstrologiaDataSet
        Dim stream As New IO.MemoryStream
        If how = "WriteXml" Then
            ' The schema travels with the data so ReadXml rebuilds the column types. The stream is
            ' rewound before reading.
            ds.WriteXml(stream, XmlWriteMode.WriteSchema)
            stream.Position = 0
            copy = New Bradaza2008.AstrologiaDataSet
            copy.ReadXml(stream)
        ElseIf how = "Clone" Then
            ' Clone copies the structure only; Merge then brings in the rows.
            copy = ds.Clone()
            copy.Merge(ds)
        Else
            Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
            formatter.Serialize(stream, ds)
            stream.Position = 0
            ' Deserialize returns an Object, narrowed to the typed dataset.
            copy = formatter.Deserialize(stream)
        End If
        Check(copy)
    End Sub

End Class
