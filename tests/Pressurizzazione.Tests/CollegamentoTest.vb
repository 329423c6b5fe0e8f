''' <summary>
''' Checks how the program handles replies from the simulated PLC. The polling timer t1 fills
''' GlobalVar.Array_DM only from a full 209-character reply, and a time-out message appears when
''' polling is stopped. Each test suspends t1 on the UI thread and resumes it in Finally, because
''' every class in the Banco collection shares the same fixture.
''' </summary>
<Collection("Banco")>
Public Class CollegamentoTest
    Private ReadOnly B As Banco

    Public Sub New(ByVal Banco As Banco)
        B = Banco
    End Sub

    <Fact>
    Public Sub LaRispostaDi209CaratteriRiempieArrayDMLeAltreNo()
        B.Stato("DM0499=10", "DM0500=1234", "DM0503=7", "DM0529=42")
        ' DM0500 lands in Array_DM(0), so DM0503 and DM0529 are expected in indexes 3 and 29.
        Assert.True(Banco.Attendi(Function() GlobalVar.Array_DM(0) = 1234))
        Assert.Equal(16, GlobalVar.pgbValue)
        Assert.Equal({7, 42}, {GlobalVar.Array_DM(3), GlobalVar.Array_DM(29)})
        Assert.Equal("209", B.Home.lblBuffer.Text)

        B.Esegui(Sub() B.Home.t1.Suspend())
        Try
            B.Stato("DM0500=4321")
            ' This one-word read of DM0500 gets a 10-character reply, so Array_DM(0) must stay
            ' 1234 even though the PLC now holds 4321.
            B.Esegui(Sub() B.Home.comPLC.Write("@00RD0500000152*" & vbCrLf))
            Assert.True(Banco.Attendi(Function() B.Home.lblBuffer.Text = "10"))
            Assert.Equal(1234, GlobalVar.Array_DM(0))
        Finally
            B.Stato("DM0499=0", "DM0500=0", "DM0503=0", "DM0529=0")
            B.Esegui(Sub() B.Home.t1.Resume())
        End Try
        Assert.True(Banco.Attendi(Function() GlobalVar.Array_DM(0) = 0))
    End Sub

    <Fact>
    Public Sub SenzaRisposteScattaIlTimeOut()
        B.Esegui(Sub() B.Home.t1.Suspend())
        Try
            Assert.True(Banco.Attendi(Function() Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name.Contains("MessageBox")), 8))
            Assert.True(B.ChiudiMessaggio())
        Finally
            B.Esegui(Sub() B.Home.t1.Resume())
        End Try
    End Sub
End Class
