Partial Class DB2DataSet1


End Class
