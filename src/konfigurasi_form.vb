''' <summary>
''' Public class declared empty: it holds no state and defines no methods.
''' </summary>
Public Class konfigurasi_form

End Class
