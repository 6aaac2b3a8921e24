Partial Class BizManParameterDS
End Class
