''' <summary>
''' Declares a class with no members.
''' </summary>
Class myMelraRel

End Class
