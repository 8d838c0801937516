Partial Class SurveyForm

End Class
