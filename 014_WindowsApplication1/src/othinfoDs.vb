Partial Class othinfoDs
End Class
