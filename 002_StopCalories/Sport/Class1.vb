' Les images des 28 activités de StopCalories, lues dans les ressources de la bibliothèque.
Public Class Class1

    ' Renvoie l'image de l'activité Index (1 à 28), ou Nothing si elle n'en a pas.
    Public Function Image(ByVal Index As Integer) As Image
        Dim rm As New Resources.ResourceManager("Sport.Images", GetType(Class1).Assembly)
        Return CType(rm.GetObject("Sport" & Index), Image)
    End Function

End Class
