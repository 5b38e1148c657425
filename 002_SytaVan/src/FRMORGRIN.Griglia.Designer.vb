Partial Class FRMORGRIN
    Inherits FRM__CHIL

#Region "Windows Form Designer generated code"
    Public WithEvents lbArticoliValue As SytaVan.NTSLabel

    Public WithEvents grGrin As SytaVan.NTSGrid
    Public WithEvents grvGrin As SytaVan.NTSGridView
    Public WithEvents tt_codart As SytaVan.NTSGridColumn
    Public WithEvents tt_desart As SytaVan.NTSGridColumn
    Public WithEvents tt_magaz As SytaVan.NTSGridColumn

#End Region

End Class
