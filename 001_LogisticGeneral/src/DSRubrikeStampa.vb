Partial Class DSRubrikeStampa

End Class
