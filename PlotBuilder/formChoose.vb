Partial Class formChoose

End Class
