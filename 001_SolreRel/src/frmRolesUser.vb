''' <summary>
''' Lets an administrator view user levels and their users, and set which menus each level may open
''' and which ones ask for a password. On load, the permission table DsPermisoMenu is synchronized
''' with the level and menu tables, and the left tree then lists levels with their users. Selecting
''' a level builds the right tree of top menus and their submenus, with icons chosen from that
''' level's permission and password flags. Right-click commands and double-clicks write those flags
''' through BaseDatos and then rebuild the right tree for the same level. Each node in the right
''' tree carries a dictionary with the menu and level codes, and every handler reads that
''' dictionary.
''' </summary>
Public Class frmRolesUser
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the synchronization batch before filling the trees, so the permission and password
    ''' flags read and updated later come from a table already matched to the current levels and
    ''' menus.
    ''' </summary>
    Private Sub frmRolesUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim builder As String = ""
        ' Brings DsPermisoMenu in line with every level in SSNIVL and every menu in SolreRelMenu.
        ' It adds rows for new menus and new levels, and deletes rows whose menu or level no
        ' longer exists. New rows start with Resp 1 for levels 1 and 2 and 0 for all others.
        builder = builder + "IF OBJECT_ID ('dbo.TempDsPermisoMenu', 'U') IS NOT NULL
                  BEGIN
				  DROP TABLE TempDsPermisoMenu;
                  END;
                  CREATE TABLE TempDsPermisoMenu(CodNivel INT,CodMenu INT,Resp INT);  
                  DECLARE @CODMENU SYSNAME
                  DECLARE cur_back CURSOR FOR
                  SELECT CodMenu FROM SolreRelMenu ORDER BY CodMenu
                  OPEN cur_back 
                  FETCH NEXT FROM cur_back 
                  INTO @CODMENU 
                  WHILE @@fetch_status = 0 
                  BEGIN
	                INSERT INTO TempDsPermisoMenu (CodNivel,CodMenu,Resp) SELECT CodNivl,@CODMENU,CASE WHEN CodNivl IN(1,2) THEN 1 ELSE 0 END
					FROM SSNIVL
				  FETCH NEXT FROM cur_back 
	                INTO @CODMENU 
                  END;
                  CLOSE cur_back 
                  DEALLOCATE cur_back;
				  INSERT DsPermisoMenu (CodNivel,CodMenu,Resp) SELECT CodNivel,CodMenu,Resp FROM TempDsPermisoMenu WHERE CodMenu NOT IN (SELECT CodMenu FROM DsPermisoMenu)
				  INSERT DsPermisoMenu (CodNivel,CodMenu,Resp) SELECT CodNivel,CodMenu,Resp FROM TempDsPermisoMenu WHERE CodNivel NOT IN (SELECT CodNivel FROM DsPermisoMenu GROUP BY CodNivel)
				  DELETE DsPermisoMenu WHERE CodMenu IN (SELECT CodMenu FROM DsPermisoMenu WHERE CodMenu NOT IN(SELECT CodMenu FROM TempDsPermisoMenu GROUP BY CodMenu) GROUP BY CodMenu)
				  DELETE DsPermisoMenu WHERE CodNivel IN (SELECT CodNivel FROM DsPermisoMenu WHERE CodNivel NOT IN(SELECT CodNivel FROM TempDsPermisoMenu GROUP BY CodNivel) GROUP BY CodNivel)
				  DROP TABLE TempDsPermisoMenu
                "
        ' The whole batch goes in one call. It drops any leftover TempDsPermisoMenu before
        ' creating it, so a table left over from an earlier run doesn't stop the next load.
        BaseDatos.NonQuery(builder, CadenaConex)

        llenarTreeview()
        Label2.Focus()
    End Sub
    ''' <summary>
    ''' Fills TreeView1 with a fixed root tagged "gn", one node per SSNIVL level tagged with its
    ''' CodNivl, and, under each level, the users whose computed level matches. It runs one user
    ''' query per level, so n levels cost n+1 queries.
    ''' </summary>
    Private Sub llenarTreeview()
        Dim dt As New DataTable
        dt = New DataTable
        dt = BaseDatos.HacerQuery("SELECT * FROM SSNIVL ORDER BY CodNivl ASC", CadenaConex)

        ' Both trees are cleared so a repeated call doesn't add duplicate nodes. The module tree
        ' stays empty until a level is selected.
        TreeView1.Nodes.Clear()
        TreeView2.Nodes.Clear()

        TreeView1.ImageList = ImageList1
        TreeView2.ImageList = ImageList2

        Dim nodeGruposniveles As New TreeNode
        nodeGruposniveles.Text = "Grupo de Niveles"
        nodeGruposniveles.Tag = "gn"
        nodeGruposniveles.ImageIndex = 0
        nodeGruposniveles.SelectedImageIndex = 1
        TreeView1.Nodes.Add(nodeGruposniveles)

        For Each rowN As DataRow In dt.Rows
            Dim nodeNiveles As New TreeNode
            nodeNiveles.Text = rowN("CodNivl") & " " & rowN("Descrip")
            ' The level code stored in Tag is what the selection handler copies into each module
            ' node's dictionary as CodNivel.
            nodeNiveles.Tag = rowN("CodNivl")
            nodeNiveles.ImageIndex = 0
            nodeNiveles.SelectedImageIndex = 1
            nodeGruposniveles.Nodes.Add(nodeNiveles)

            Dim dtu As DataTable
            dtu = New DataTable
            dtu = New DataTable
            ' A user's level is not a column. It is built by joining the character at position 193
            ' of SData2 with the one at position 77 of SData1 and converting the pair to an
            ' integer, so the characters '0' and '3' give level 3. The same expression is used to
            ' filter and to sort.
            dtu = BaseDatos.HacerQuery("SELECT CodUsua,Descrip,CONVERT(INT,CONCAT(SUBSTRING(SData2,193,1),SUBSTRING(SData1,77,1))) CodNivl FROM SSUSRS WHERE CONVERT(INT,CONCAT(SUBSTRING(SData2,193,1),SUBSTRING(SData1,77,1))) =  " & rowN("CodNivl") & "  ORDER BY CONVERT(INT,CONCAT(SUBSTRING(SData2,193,1),SUBSTRING(SData1,77,1))) ASC", CadenaConex)
            Dim ii As Integer = 0
            For Each rowU As DataRow In dtu.Rows
                ii = ii + 1

                Dim nodeUser As New TreeNode
                nodeUser.Text = rowU("CodUsua") & " - " & rowU("Descrip")
                ' Users are tagged with their 1-based position under the level, not with their
                ' code. The selection handler rejects them by tree depth, not by tag.
                nodeUser.Tag = ii
                nodeUser.ImageIndex = 2
                nodeUser.SelectedImageIndex = 1
                nodeNiveles.Nodes.Add(nodeUser)

            Next

        Next

        TreeView1.ExpandAll()


    End Sub

    ''' <summary>
    ''' Rebuilds TreeView2 for the selected node. The root and user nodes leave it empty. A level
    ''' node gets top menus (CodPadre 0) and one layer of their submenus, each tagged with a
    ''' dictionary of CodMenu and CodNivel.
    ''' </summary>
    Private Sub treeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        If Not e.Node Is Nothing AndAlso Not e.Node.Tag Is Nothing Then
            TreeView2.Nodes.Clear()

            ' The root's tag is the string "gn" while level tags come from the CodNivl column, so
            ' the tag is turned into text before it is compared.
            If e.Node.Tag.ToString() = "gn" Then
                lblGrupoNivel.Text = "Grupo de Nivel"
                Return
            End If
            ' The level code is kept as the raw Tag value and passed unchanged into every
            ' dictionary and into permisoMenu and claveMenu.
            Dim ella As Object = e.Node.Tag

            Dim textolimpio As String = e.Node.Text
            ' User nodes sit one level below the level nodes, so a node at depth 2 is a user and
            ' stops the build. Only nodes at depth 1 are treated as levels.
            If e.Node.Level > 1 Then
                lblGrupoNivel.Text = "Grupo de Nivel"
                Return
            End If
            lblGrupoNivel.Text = "Grupo " & textolimpio

            Dim diccionario As Dictionary(Of String, Object)
            diccionario = New Dictionary(Of String, Object)
            ' A CodMenu of "gm" marks the root as not being a menu. The mouse and double-click
            ' handlers check for it and change nothing for it.
            diccionario.Add("CodMenu", "gm")
            diccionario.Add("CodNivel", ella)

            Dim nodeModule As New TreeNode
            nodeModule.Text = "Grupo de Modulos"
            nodeModule.Tag = diccionario
            nodeModule.ImageIndex = 0
            nodeModule.SelectedImageIndex = 1
            TreeView2.Nodes.Add(nodeModule)

            Dim dtm As DataTable
            dtm = New DataTable
            dtm = New DataTable
            ' Only two depths are shown: menus with CodPadre 0 and their direct children. A menu
            ' nested deeper appears nowhere in this tree.
            dtm = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = 0 ORDER BY CodMenu", CadenaConex)

            For Each rowM As DataRow In dtm.Rows


                Dim diccionario2 As New Dictionary(Of String, Object) From {
                    {"CodMenu", rowM("CodMenu")},
                    {"CodNivel", ella}
                }

                Dim nodeModulo As New TreeNode
                nodeModulo.Text = rowM("Descrip")
                nodeModulo.Tag = diccionario2

                ' Top-menu icons are 5 when allowed with a password, 0 when allowed without one,
                ' and 3 when denied, whatever the password flag. Submenus use 4, 2 and 3 for the
                ' same cases, so ImageList2 has to keep these indexes.
                Dim permiso As Boolean = permisoMenu(ella, rowM("CodMenu"))
                Dim con As Boolean = claveMenu(ella, rowM("CodMenu"))
                If permiso = True Then
                    If con = True Then
                        nodeModulo.ImageIndex = 5
                    Else
                        nodeModulo.ImageIndex = 0
                    End If
                Else
                    nodeModulo.ImageIndex = 3
                End If
                nodeModulo.SelectedImageIndex = 1
                nodeModule.Nodes.Add(nodeModulo)

                Dim subdel As DataTable
                subdel = New DataTable
                subdel = New DataTable
                ' One query per top menu fetches its children, so building the tree costs one
                ' query for the top menus plus one per top menu, besides the permisoMenu and
                ' claveMenu calls made for each node.
                subdel = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = '" & rowM("CodMenu") & "' ORDER BY CodMenu", CadenaConex)
                For Each rowSub As DataRow In subdel.Rows


                    Dim diccionario3 As New Dictionary(Of String, Object) From {
                        {"CodMenu", rowSub("CodMenu")},
                        {"CodNivel", ella}
                    }

                    Dim nodeSubmodule As New TreeNode
                    nodeSubmodule.Text = rowSub("Descrip")
                    nodeSubmodule.Tag = diccionario3

                    Dim permiso2 As Boolean = permisoMenu(ella, rowSub("CodMenu"))
                    Dim con2 As Boolean = claveMenu(ella, rowSub("CodMenu"))
                    If permiso2 = True Then
                        If con2 = True Then
                            nodeSubmodule.ImageIndex = 4
                        Else
                            nodeSubmodule.ImageIndex = 2
                        End If
                    Else
                        nodeSubmodule.ImageIndex = 3
                    End If
                    nodeSubmodule.SelectedImageIndex = 1
                    nodeModulo.Nodes.Add(nodeSubmodule)
                Next

            Next
            TreeView2.ExpandAll()
            ' The root becomes the selected node. A right-click replaces it with the clicked node
            ' before the context menu opens.
            TreeView2.SelectedNode = nodeModule

        End If


    End Sub

    ''' <summary>
    ''' On right-click, this selects the node under the pointer first, because the Permitir and
    ''' NoPermitir handlers act on TreeView2.SelectedNode, not on the click position.
    ''' </summary>
    Private Sub treeView2_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TreeView2.MouseUp
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim clickedNode As TreeNode = TreeView2.GetNodeAt(e.X, e.Y)

            If Not clickedNode Is Nothing Then
                TreeView2.SelectedNode = clickedNode
                ' Every TreeView2 node carries this dictionary, so the cast holds for any node hit
                ' here.
                Dim dic = DirectCast(clickedNode.Tag, Dictionary(Of String, Object))
                Dim codigoMenu As String = dic("CodMenu")
                Dim codigoNivel As String = dic("CodNivel")
                If Not codigoMenu = "gm" Then
                    ' codigoNivel holds text, and comparing it with 1 converts it to a number
                    ' under the file's loose typing. For level 1 only, the "Configurar" and
                    ' "Control de Usuarios" menus are locked, matched by their displayed text.
                    ' Other levels get the context menu for these as well.
                    If codigoNivel = 1 And (clickedNode.Text = "Configurar" Or clickedNode.Text = "Control de Usuarios") Then
                        MessageBox.Show("No se puede modificar el permiso de este módulo", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Else
                        ContextMenuStrip1.Show(TreeView2, e.Location)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Allows the selected menu for its level. Allowing a submenu also allows its parent, and
    ''' allowing a top menu also allows each of its direct children. For example, allowing menu 12
    ''' with CodPadre 3 sets Resp to 1 for both 12 and 3.
    ''' </summary>
    Private Sub ToolStripMenuItemPermitir_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemPermitir.Click
        If TreeView2.SelectedNode IsNot Nothing Then
            Dim dic = DirectCast(TreeView2.SelectedNode.Tag, Dictionary(Of String, Object))
            Dim codigoMenu As String = dic("CodMenu")
            Dim codigoNivel As String = dic("CodNivel")
            BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '1' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & codigoMenu & "' ", CadenaConex)
            Dim dt As New DataTable
            dt = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodMenu = '" & codigoMenu & "' ", CadenaConex)
            ' This assumes the menu still exists in SolreRelMenu, because Rows(0) is read without
            ' checking the row count. A CodPadre above 0 means the node is a submodule.
            If dt.Rows(0)("CodPadre") > 0 Then
                BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '1' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & dt.Rows(0)("CodPadre") & "' ", CadenaConex)
            End If
            Dim dt2 As New DataTable
            dt2 = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = '" & codigoMenu & "' ", CadenaConex)
            ' For a top menu this allows each direct child. Deeper descendants keep their current
            ' Resp.
            For i As Integer = 0 To dt2.Rows.Count - 1
                BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '1' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & dt2.Rows(i)("CodMenu") & "' ", CadenaConex)

            Next
            ' refrescar node
            refrescarNodes(codigoMenu, codigoNivel)

        End If
    End Sub
    ''' <summary>
    ''' Denies the selected menu for its level and then each of its direct children, in the same
    ''' order the allow handler uses.
    ''' </summary>
    Private Sub ToolStripMenuItemNoPermitir_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemNoPermitir.Click
        If TreeView2.SelectedNode IsNot Nothing Then
            Dim dic = DirectCast(TreeView2.SelectedNode.Tag, Dictionary(Of String, Object))
            Dim codigoMenu As String = dic("CodMenu")
            Dim codigoNivel As String = dic("CodNivel")


            BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '0' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & codigoMenu & "' ", CadenaConex)
            Dim dt As DataTable
            dt = New DataTable
            dt = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodMenu = '" & codigoMenu & "' ", CadenaConex)
            If dt.Rows(0)("CodPadre") > 0 Then
                Dim cuentao As Integer = 0
                Dim dtp As New DataTable
                dtp = BaseDatos.HacerQuery("SELECT * FROM DsPermisoMenu WHERE CodNivel= '" & codigoNivel & "' AND CodMenu = '" & dt.Rows(0)("CodMenu") & "' ", CadenaConex)
                For i As Integer = 0 To dtp.Rows.Count - 1
                    If dtp.Rows(i)("Resp") Then
                        cuentao = 1
                    End If
                    If cuentao = 1 Then
                        BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '0' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & dt.Rows(0)("CodPadre") & "' ", CadenaConex)
                    End If

                Next

            End If
            ' Denying a top menu also denies each direct child, so those submenus show the denied
            ' icon after the refresh.
            Dim dt2 As New DataTable
            dt2 = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = '" & codigoMenu & "' ", CadenaConex)
            For i As Integer = 0 To dt2.Rows.Count - 1
                BaseDatos.NonQuery("Update DsPermisoMenu Set Resp= '0' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & dt2.Rows(i)("CodMenu") & "' ", CadenaConex)
            Next
            ' refrescar node
            refrescarNodes(codigoMenu, codigoNivel)
        End If
    End Sub
    ''' <summary>
    ''' Builds TreeView2 again for level codNivelE, with the same layout, tags and icon rules as the
    ''' selection handler, so a change to one build has to be made in the other too. The level
    ''' arrives as text here, so these dictionaries hold a String CodNivel, whereas the selection
    ''' handler stores the raw Tag value.
    ''' </summary>
    Private Sub refrescarNodes(codMenuE As String, codNivelE As String)
        TreeView2.Nodes.Clear()
        Dim diccionario As Dictionary(Of String, Object)
        diccionario = New Dictionary(Of String, Object)
        diccionario.Add("CodMenu", "gm")
        diccionario.Add("CodNivel", codNivelE)

        Dim nodeModule As New TreeNode
        nodeModule.Text = "Grupo de Modulos"
        nodeModule.Tag = diccionario
        nodeModule.ImageIndex = 0
        nodeModule.SelectedImageIndex = 1
        TreeView2.Nodes.Add(nodeModule)

        Dim dtm As DataTable
        dtm = New DataTable
        dtm = New DataTable
        dtm = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = 0 ORDER BY CodMenu", CadenaConex)

        For Each rowM As DataRow In dtm.Rows


            Dim diccionario2 As New Dictionary(Of String, Object) From {
                {"CodMenu", rowM("CodMenu")},
                {"CodNivel", codNivelE}
            }

            Dim nodeModulo As New TreeNode
            nodeModulo.Text = rowM("Descrip")
            nodeModulo.Tag = diccionario2

            Dim permiso As Boolean = permisoMenu(codNivelE, rowM("CodMenu"))
            Dim con As Boolean = claveMenu(codNivelE, rowM("CodMenu"))
            If permiso = True Then
                If con = True Then
                    nodeModulo.ImageIndex = 5
                Else
                    nodeModulo.ImageIndex = 0
                End If
            Else
                nodeModulo.ImageIndex = 3
            End If
            nodeModulo.SelectedImageIndex = 1
            nodeModule.Nodes.Add(nodeModulo)

            Dim subdel As DataTable
            subdel = New DataTable
            subdel = New DataTable
            subdel = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu WHERE CodPadre = '" & rowM("CodMenu") & "' ORDER BY CodMenu", CadenaConex)
            For Each rowSub As DataRow In subdel.Rows


                Dim diccionario3 As New Dictionary(Of String, Object) From {
                    {"CodMenu", rowSub("CodMenu")},
                    {"CodNivel", codNivelE}
                }

                Dim nodeSubmodule As New TreeNode
                nodeSubmodule.Text = rowSub("Descrip")
                nodeSubmodule.Tag = diccionario3

                Dim permiso2 As Boolean = permisoMenu(codNivelE, rowSub("CodMenu"))
                Dim con2 As Boolean = claveMenu(codNivelE, rowSub("CodMenu"))
                If permiso2 = True Then
                    If con2 = True Then
                        nodeSubmodule.ImageIndex = 4
                    Else
                        nodeSubmodule.ImageIndex = 2
                    End If
                Else
                    nodeSubmodule.ImageIndex = 3
                End If
                nodeSubmodule.SelectedImageIndex = 1
                nodeModulo.Nodes.Add(nodeSubmodule)
            Next

        Next
        TreeView2.ExpandAll()
        ' The root is selected after the rebuild, so the node just changed is no longer the
        ' selection.
        TreeView2.SelectedNode = nodeModule
    End Sub

    ''' <summary>
    ''' Double-clicking a menu asks whether it should require a password and writes Clave 1 for yes
    ''' and 0 for no. Only that menu's row changes; parents and children keep their own Clave,
    ''' unlike the Resp updates made from the context menu.
    ''' </summary>
    Private Sub TreeView2_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView2.NodeMouseDoubleClick
        If Not e.Node Is Nothing Then
            Dim dic = DirectCast(e.Node.Tag, Dictionary(Of String, Object))
            Dim codigoMenu As String = dic("CodMenu")
            Dim codigoNivel As String = dic("CodNivel")
            If Not codigoMenu = "gm" Then
                Dim result As DialogResult = MessageBox.Show("Desea pedir contraseña a este módulo?", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    BaseDatos.NonQuery("Update DsPermisoMenu Set Clave= '1' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & codigoMenu & "' ", CadenaConex)
                Else
                    BaseDatos.NonQuery("Update DsPermisoMenu Set Clave= '0' WHERE CodNivel= '" & codigoNivel & "' AND CodMenu= '" & codigoMenu & "' ", CadenaConex)
                End If
                ' Rebuilds the tree so the icon shows the new flag. A No answer also writes 0 and
                ' triggers the rebuild.
                refrescarNodes(codigoMenu, codigoNivel)
            End If
        End If
    End Sub
End Class
