Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region " Campi Aggiuntivi"

    Friend WithEvents tt_n90esist As NTSGridColumn
    Friend WithEvents tt_n91esist As NTSGridColumn
    Friend WithEvents tt_n92esist As NTSGridColumn
    Friend WithEvents tt_n93esist As NTSGridColumn
    Friend WithEvents tt_n94esist As NTSGridColumn
    Friend WithEvents tt_n95esist As NTSGridColumn
    Friend WithEvents tt_n96esist As NTSGridColumn
    Friend WithEvents tt_n97esist As NTSGridColumn
    Friend WithEvents tt_n98esist As NTSGridColumn
    Friend WithEvents tt_n99esist As NTSGridColumn
    Friend WithEvents tt_n100esist As NTSGridColumn
#End Region

End Class
