''' <summary>Rows a test puts into the test database before it drives a screen.</summary>
Public Module TestData
    Public Sub AddType(ByVal type_id As String, ByVal type_name As String)
        Db.Exec("INSERT INTO producttype (type_id, type_name) VALUES (@p0, @p1)", type_id, type_name)
    End Sub

    ''' <summary>A product on sale, with one stock lot of qty at its cost.</summary>
    Public Sub AddProduct(ByVal code As String, ByVal name As String, ByVal price As Double, ByVal qty As Double, Optional ByVal cost As Double = 0, Optional ByVal type_id As String = "", Optional ByVal unit As String = "ชิ้น")
        Db.Exec("INSERT INTO product (Pcode, type_id, Pname1, Punit, Pcost, Pprice, Pprice1, Pprice2, Pprice3, Pprice4, Pdate, Pnosale) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p5, @p5, @p5, @p5, CURDATE(), '0')", code, type_id, name, unit, cost, price)
        If qty > 0 Then
            Db.Exec("INSERT INTO stocklog (Pcode, Plot_id, Pqty_in, Pcost, Pqty_balance, Pdate) VALUES (@p0, '00001', @p1, @p2, @p1, CURDATE())", code, qty, cost)
        End If
    End Sub

    Public Function Stock(ByVal code As String) As Double
        Return CDbl(Db.Scalar("SELECT COALESCE(SUM(Pqty_balance), 0) FROM stocklog WHERE Pcode=@p0", code))
    End Function
End Module
