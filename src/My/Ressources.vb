' Declares an empty class named Ressources inside the My namespace.
Namespace My 
Class Ressources
End Class
End Namespace
