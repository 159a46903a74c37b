Partial Class PatientDataSet
End Class
