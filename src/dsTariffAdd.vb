Partial Class dsTariffAdd
End Class
