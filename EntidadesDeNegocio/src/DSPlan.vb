Partial Class DSPlan
End Class
