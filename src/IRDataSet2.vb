Partial Class IRDataSet2
End Class
