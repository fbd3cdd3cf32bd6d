Partial Class kjvDataSet
End Class
