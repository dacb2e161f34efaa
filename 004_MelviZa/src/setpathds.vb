Partial Class SetPathDs
End Class
