Partial Public NotInheritable Class GraphLabelForm

End Class
