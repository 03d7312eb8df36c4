Partial Class dsSummary


End Class
