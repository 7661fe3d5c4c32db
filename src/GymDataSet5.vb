Partial Class GymDataSet5
End Class
