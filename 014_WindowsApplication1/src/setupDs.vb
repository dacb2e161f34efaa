Partial Class setupDs
End Class
