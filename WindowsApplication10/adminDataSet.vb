Partial Class adminDataSet
	Partial Class entrerDataTable

	End Class
End Class
