'''<summary>
'''A contract as it is exchanged with the ERP: DSUgovor under the name the ERP exchange uses.
'''</summary>
Public Class DSUgovorERP
    Inherits DSUgovor
End Class
