<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AvvioTest

    ''' <summary>
    ''' Reads the first panel of the main MDI form's status bar after each MsgBar call. The three
    ''' checks cover plain text, the wait suffix added when the second argument is 1, and "Pronto"
    ''' for an empty message.
    ''' </summary>
    <Fact>
    Public Sub MsgBarScriveNellaBarraDiStatoDellaFinestraPrincipale()
        MsgBar("Calcolo in corso")
        Assert.Equal("Calcolo in corso", CarDocRel.My.MyProject.Forms.MdiInizio.BarraStato.Panels(0).Text)
        MsgBar("Calcolo", 1)
        Assert.Equal("Calcolo, attendere...", CarDocRel.My.MyProject.Forms.MdiInizio.BarraStato.Panels(0).Text)
        MsgBar("")
        Assert.Equal("Pronto", CarDocRel.My.MyProject.Forms.MdiInizio.BarraStato.Panels(0).Text)
    End Sub

End Class
