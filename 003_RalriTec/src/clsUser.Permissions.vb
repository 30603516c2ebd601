Partial Public Class clsUser

    ''' <summary>
    ''' The permission levels a user can hold on a list form. Each matches the action part of a
    ''' button Tag such as "_LINKEDDISBURSEMENT:EDIT_", which ctlPermissions looks for in
    ''' gobjUser.sPermissions.
    ''' </summary>
    Public Class User_Permissions

        Public Enum Permissions_Level
            ADD
            EDIT
            VIEW
            PRINT
        End Enum

    End Class

End Class
