''' <summary>
''' Tracks the MDI child forms it has opened, so that single-instance forms can be reused and all
''' open children can be closed together. Setup must be called before AddChildForm, because each
''' added form takes the stored MDI parent. Every form passed to AddChildForm must implement
''' IChildForm. The form is given this manager through its ChildFormManager property, so it can
''' reach back to RemoveFormFromList or CloseChildForm.
''' </summary>
Public Class ChildFormManager
    Private mChildFormList As List(Of Form) = New List(Of Form)
    Private mMDIForm As Form
    Private mDisplayManager As ComponentFactory.Krypton.Toolkit.KryptonManager

    Sub New()

    End Sub

    Public Sub Setup(ByVal mdi As Form, ByVal dm As ComponentFactory.Krypton.Toolkit.KryptonManager)
        mMDIForm = mdi
        mDisplayManager = dm
    End Sub
    ''' <summary>
    ''' The property is typed Object but the field is a KryptonManager, so assigning any other kind
    ''' of object fails at runtime when it is converted.
    ''' </summary>
    Public Property DisplayManager() As Object
        Get
            Return mDisplayManager
        End Get
        Set(ByVal Value As Object)
            mDisplayManager = Value
        End Set
    End Property
    Public Property MDIForm() As Form
        Get
            Return mMDIForm
        End Get
        Set(ByVal Value As Form)
            mMDIForm = Value
        End Set
    End Property
    Public Sub CloseChildForm(ByVal cf As Form)
        cf.Close()
        mChildFormList.Remove(cf)
    End Sub
    Public Sub RemoveFormFromList(ByVal cf As Form)
        mChildFormList.Remove(cf)
    End Sub
    Public Sub AddChildForm(ByVal cf As Form)
        ' DirectCast throws InvalidCastException for a form that does not implement IChildForm,
        ' and it does so before the form is listed or shown.
        Dim ChildFormObj As IChildForm = DirectCast(cf, IChildForm)
        ' A form that allows multiple instances skips the duplicate search and is always parented,
        ' listed and shown.
        If ChildFormObj.AllowMultiple = True Then
            ChildFormObj.ChildFormManager = Me
            cf.MdiParent = mMDIForm
            mChildFormList.Add(cf)
            cf.Show()
        Else
            Dim form As Form
            Dim tmpForm As Form = Nothing

            ' For a single-instance form, an open form of the same type that IChildForm.Item
            ' reports as matching the requested form's MultipleFormName is brought to the front
            ' instead. The caller's form is then
            ' neither shown nor listed.
            For Each form In mChildFormList
                If form.GetType Is cf.GetType Then
                    Dim IChildFormObj As IChildForm = DirectCast(form, IChildForm)
                    If IChildFormObj.Item(ChildFormObj.MultipleFormName) Then
                        tmpForm = form
                        Exit For
                    End If
                End If
            Next

            If Not tmpForm Is Nothing Then
                tmpForm.BringToFront()
            Else
                ChildFormObj.ChildFormManager = Me
                cf.MdiParent = mMDIForm
                mChildFormList.Add(cf)
                cf.Show()
            End If
        End If

    End Sub
    Public Sub CloseAllChildForms()
        ' A form that is still open is only closed here, not removed. The loop moves on only if
        ' closing the form takes it out of the list, for example through RemoveFormFromList. A
        ' disposed form is removed directly.
        While mChildFormList.Count > 0
            Dim form As Form = mChildFormList(0)
            If Not form.IsDisposed Then
                form.Close()
            Else
                mChildFormList.Remove(form)
            End If
        End While
        mChildFormList.Clear()
    End Sub

End Class
