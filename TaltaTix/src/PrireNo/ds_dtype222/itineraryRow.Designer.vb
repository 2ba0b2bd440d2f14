Imports TaltaTix
Namespace Global.PrireNo.ds_dtype222

    Friend Class itineraryRow

    End Class

End Namespace
