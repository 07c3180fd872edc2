' Sets up the application when it starts, so that bundled libraries load from the resource bytes
' held in ImageResources and numbers and dates format the same way on every machine. The startup
' handler hooks LoadEmbeddedAssembly into assembly resolution and then installs one fixed culture.
' The runtime calls LoadEmbeddedAssembly whenever normal probing cannot find a library. The
' handler first reuses a copy it already loaded, then matches the simple name against a fixed
' list.
Imports System.Reflection
Imports System.Threading
Imports System.Globalization
Imports App.Resources

Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles MyBase.Startup

            ' This is registered first so that the resolver is in place before any type from the
            ' embedded libraries is needed.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf LoadEmbeddedAssembly

            ' The culture starts from en-US and then has its separators and short date pattern
            ' pinned explicitly. With this culture, 1234.5 formatted as N2 gives "1,234.50", and
            ' the fifth of March shows as "03/05" followed by the four-digit year.
            Dim co As CultureInfo = New CultureInfo("en-US")
            co.NumberFormat.PercentGroupSeparator = ","
            co.NumberFormat.CurrencyGroupSeparator = ","
            co.NumberFormat.NumberGroupSeparator = ","
            co.NumberFormat.NumberDecimalSeparator = "."
            co.NumberFormat.PercentDecimalSeparator = "."
            co.NumberFormat.CurrencyDecimalSeparator = "."
            co.DateTimeFormat.ShortDatePattern = "MM/dd/yyyy"

            ' The thread's formatting and UI lookups and the Windows Forms application culture are
            ' all given the same object, so parsing and display agree.
            Threading.Thread.CurrentThread.CurrentCulture = co
            Threading.Thread.CurrentThread.CurrentUICulture = co
            System.Windows.Forms.Application.CurrentCulture = co
        End Sub

        Private Function LoadEmbeddedAssembly(ByVal sender As Object, ByVal args As ResolveEventArgs) As Assembly

            ' AssemblyName parses the full display name. Only the simple Name is compared below,
            ' so a request for any version, culture or public key token matches.
            Dim requestedAssembly As AssemblyName = New AssemblyName(args.Name)

            ' A library this handler loaded from bytes before is handed back, so that its types
            ' exist only once however often the name is asked for.
            For Each loaded As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If Not loaded.IsDynamic AndAlso loaded.Location = "" AndAlso loaded.GetName().Name = requestedAssembly.Name Then
                    Return loaded
                End If
            Next

            ' Each known name maps to one resource byte array. Assembly.Load on those bytes gives
            ' an assembly whose Location is empty, which is what the loop above recognises.
            If requestedAssembly.Name = "DevExpress.Data.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_Data_v14_1)
            End If
            If requestedAssembly.Name = "DevExpress.Printing.v14.1.Core" Then
                Return Assembly.Load(ImageResources.DevExpress_Printing_v14_1_Core)
            End If
            If requestedAssembly.Name = "DevExpress.Utils.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_Utils_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraBars.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraBars_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraEditors.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraEditors_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraGrid.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraGrid_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraLayout.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraLayout_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraRichEdit.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraRichEdit_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraTreeList.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraTreeList_v14_1)
            End If

            If requestedAssembly.Name = "DevExpress.XtraVerticalGrid.v14.1" Then
                Return Assembly.Load(ImageResources.DevExpress_XtraVerticalGrid_v14_1)
            End If
            If requestedAssembly.Name = "Newtonsoft.Json" Then
                Return Assembly.Load(ImageResources.Newtonsoft_Json)
            End If
            If requestedAssembly.Name = "NDde" Then
                Return Assembly.Load(ImageResources.NDde)
            End If
            ' Returning Nothing leaves the request unresolved, so the runtime reports its usual
            ' load failure for names not in this list.
            Return Nothing
        End Function

        Private Sub MyApplication_NetworkAvailabilityChanged(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
            If Not e.IsNetworkAvailable Then
                Return
            End If

        End Sub

    End Class
End Namespace
