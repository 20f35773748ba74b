Partial Class DtsRiepilogoStipendi

    Partial Class ImpStipMensPreruoloDataTable

    End Class
End Class
