Partial Class DataDataSet
End Class
