Partial Class dsArtikelImport
End Class
