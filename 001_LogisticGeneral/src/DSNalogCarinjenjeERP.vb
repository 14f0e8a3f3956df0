'''<summary>
'''A clearance order as it is exchanged with the ERP: DSNalogCarinjenje under the name the ERP exchange uses.
'''</summary>
Public Class DSNalogCarinjenjeERP
    Inherits DSNalogCarinjenje
End Class
