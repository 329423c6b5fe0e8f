''' <summary>
''' Exercises the Host Link frame helpers and the INI reader directly, without the Banco fixture or
''' the UI thread.
''' </summary>
Public Class ModuliTest
    <Fact>
    Public Sub LaFcsEIlXorDellaTramaInDueCifreEsadecimali()
        Dim Fcs As String = ""
        HostLink.CalcoloFCSData("@00RD04990050", Fcs)
        Assert.Equal("57", Fcs)
    End Sub

    <Fact>
    Public Sub WriteDBLasciaLaTramaCompletaDiScrittura()
        HostLink.Write_DB("550", "1", "1")
        Assert.Equal("@00WD0550000152*" & vbCrLf, GlobalVar.CommandString)
        ' The address '0550' gives the same frame as '550', and only the value digit changes from
        ' 1 to 0. Since '1' and '0' differ only in the lowest bit, the FCS moves from 52 to 53.
        HostLink.Write_DB("0550", "1", "0")
        Assert.Equal("@00WD0550000053*" & vbCrLf, GlobalVar.CommandString)
    End Sub

    <Fact>
    Public Sub IniReadTrovaLaChiaveORestituisceIlPredefinito()
        Dim Ini = Path.Combine(Path.GetTempPath(), "prova-setting.ini")
        File.WriteAllLines(Ini, {"[PLC]", "PortName=COM3", "; commento=1", "[PW]", "Utente0 = 1357"})
        Assert.Equal("COM3", Api_ini.IniRead(Ini, "PLC", "PortName", "", False))
        ' The section lookup ignores case, and the value loses the spaces around '='.
        Assert.Equal("1357", Api_ini.IniRead(Ini, "pw", "Utente0", "2468", False))
        Assert.Equal("2468", Api_ini.IniRead(Ini, "PW", "Utente2", "2468", False))
        Assert.Equal("2468", Api_ini.IniRead(Ini, "PLC", "Utente0", "2468", False))
        Assert.Equal("x", Api_ini.IniRead(Ini & ".manca", "PLC", "PortName", "x", False))
    End Sub
End Class
