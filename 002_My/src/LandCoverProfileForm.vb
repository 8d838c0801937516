' Contributes one private string field to the partial LandCoverProfileForm class.
Partial Class LandCoverProfileForm

    Private _textValue As String

End Class
