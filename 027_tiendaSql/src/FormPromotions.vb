Namespace tienda_Sql
''' <summary>Promotions (btnFormPromotions, registered in App): FormPromotionManagement, the discount and promotion hub.</summary>
Friend Class FormPromotions
    Inherits FormPromotionManagement
End Class
End Namespace
