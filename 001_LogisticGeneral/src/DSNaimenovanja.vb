Option Strict Off
Option Explicit On

Partial Class DSNaimenovanja
    Partial Class DeklaracijaNaimenovanjeDataTable

    End Class

End Class
