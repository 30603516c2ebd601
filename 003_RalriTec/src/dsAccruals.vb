Partial Class dsAccruals


End Class
