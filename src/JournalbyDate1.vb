Partial Class JournalbyDate
End Class
