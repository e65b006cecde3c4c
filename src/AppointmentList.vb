Public Class AppointmentList
End Class
