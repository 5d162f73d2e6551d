Public Class CalculateTests

    <Fact>
    Sub Calculate_FillsRowsTotalsAndYenRoundedHalfToEven()
        Dim f = ShowForm1()
        ' 60 W bulbs x1, 100 W row left blank, 20 W lamps x2; 2 h a day, 25 days, 25 yen/kWh.
        Fill(f, "site", {"1", "", "2", "", "", ""}, "2", "25", "25")
        f.Btn1.PerformClick()

        Assert.Equal({"60", "10", "50"}, {f.TBox11.Text, f.TBox12.Text, f.TBox13.Text})
        Assert.Equal({"0", "0", "0"}, {f.TBox21.Text, f.TBox22.Text, f.TBox23.Text})
        Assert.Equal({"46", "24", "22"}, {f.TBox31.Text, f.TBox32.Text, f.TBox33.Text})
        Assert.Equal({"106", "34", "72"}, {f.TBoxT1.Text, f.TBoxT2.Text, f.TBoxT3.Text})
        Assert.Equal({"212", "68", "144"}, {f.TBoxD1.Text, f.TBoxD2.Text, f.TBoxD3.Text})
        Assert.Equal({"5300", "1700", "3600"}, {f.TBoxM1.Text, f.TBoxM2.Text, f.TBoxM3.Text})
        ' 132.5 and 42.5 yen round to the even 132 and 42.
        Assert.Equal({"132", "42", "90"}, {f.TBoxR1.Text, f.TBoxR2.Text, f.TBoxR3.Text})
        Assert.Equal({"1584", "504", "1080"}, {f.TBoxN1.Text, f.TBoxN2.Text, f.TBoxN3.Text})
        f.Close()
    End Sub

End Class
