Option Strict On
Option Explicit On 

Partial Public Class dsAddress

    Partial Class AddressDataTable

    End Class

    Partial Class r_CityDataTable

    End Class

    Partial Class r_CountyDataTable

    End Class

    Partial Class r_StateDataTable

    End Class

    Partial Class r_ZipcodeDataTable

    End Class

    Partial Class FullAddressDataTable

    End Class

End Class
