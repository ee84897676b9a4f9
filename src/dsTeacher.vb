Partial Class dsTeacher
End Class
