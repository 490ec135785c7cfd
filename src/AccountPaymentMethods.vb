Partial Class AccountPaymentMethods

End Class
