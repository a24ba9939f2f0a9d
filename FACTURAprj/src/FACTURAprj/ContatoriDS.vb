Namespace FACTURAprj
Partial Class ContatoriDS

End Class
End Namespace
