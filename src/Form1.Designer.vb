<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item13ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item14ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item15ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item16ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item17ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item18ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item19ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item21ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item22ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item23ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item24ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item25ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item26ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item27ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item28ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item29ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item31ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item32ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item33ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item34ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item35ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item36ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item37ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item38ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item39ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item40ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Item10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(421, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Item11ToolStripMenuItem, Me.Item12ToolStripMenuItem, Me.Item13ToolStripMenuItem, Me.Item14ToolStripMenuItem, Me.Item15ToolStripMenuItem, Me.Item16ToolStripMenuItem, Me.Item17ToolStripMenuItem, Me.Item18ToolStripMenuItem, Me.Item19ToolStripMenuItem, Me.Item20ToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(115, 20)
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        '
        'Item11ToolStripMenuItem
        '
        Me.Item11ToolStripMenuItem.Name = "Item11ToolStripMenuItem"
        Me.Item11ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.Item11ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item11ToolStripMenuItem.Text = "Item11"
        '
        'Item12ToolStripMenuItem
        '
        Me.Item12ToolStripMenuItem.Name = "Item12ToolStripMenuItem"
        Me.Item12ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.Item12ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item12ToolStripMenuItem.Text = "Item12"
        '
        'Item13ToolStripMenuItem
        '
        Me.Item13ToolStripMenuItem.Name = "Item13ToolStripMenuItem"
        Me.Item13ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.Item13ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item13ToolStripMenuItem.Text = "Item13"
        '
        'Item14ToolStripMenuItem
        '
        Me.Item14ToolStripMenuItem.Name = "Item14ToolStripMenuItem"
        Me.Item14ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.Item14ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item14ToolStripMenuItem.Text = "Item14"
        '
        'Item15ToolStripMenuItem
        '
        Me.Item15ToolStripMenuItem.Name = "Item15ToolStripMenuItem"
        Me.Item15ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.Item15ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item15ToolStripMenuItem.Text = "Item15"
        '
        'Item16ToolStripMenuItem
        '
        Me.Item16ToolStripMenuItem.Name = "Item16ToolStripMenuItem"
        Me.Item16ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.Item16ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item16ToolStripMenuItem.Text = "Item16"
        '
        'Item17ToolStripMenuItem
        '
        Me.Item17ToolStripMenuItem.Name = "Item17ToolStripMenuItem"
        Me.Item17ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.Item17ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item17ToolStripMenuItem.Text = "Item17"
        '
        'Item18ToolStripMenuItem
        '
        Me.Item18ToolStripMenuItem.Name = "Item18ToolStripMenuItem"
        Me.Item18ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.Item18ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item18ToolStripMenuItem.Text = "Item18"
        '
        'Item19ToolStripMenuItem
        '
        Me.Item19ToolStripMenuItem.Name = "Item19ToolStripMenuItem"
        Me.Item19ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.Item19ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item19ToolStripMenuItem.Text = "Item19"
        '
        'Item20ToolStripMenuItem
        '
        Me.Item20ToolStripMenuItem.Name = "Item20ToolStripMenuItem"
        Me.Item20ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.Item20ToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.Item20ToolStripMenuItem.Text = "Item20"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Item21ToolStripMenuItem, Me.Item22ToolStripMenuItem, Me.Item23ToolStripMenuItem, Me.Item24ToolStripMenuItem, Me.Item25ToolStripMenuItem, Me.Item26ToolStripMenuItem, Me.Item27ToolStripMenuItem, Me.Item28ToolStripMenuItem, Me.Item29ToolStripMenuItem, Me.Item30ToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(115, 20)
        Me.ToolStripMenuItem4.Text = "ToolStripMenuItem4"
        '
        'Item21ToolStripMenuItem
        '
        Me.Item21ToolStripMenuItem.Name = "Item21ToolStripMenuItem"
        Me.Item21ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.Item21ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item21ToolStripMenuItem.Text = "Item21"
        '
        'Item22ToolStripMenuItem
        '
        Me.Item22ToolStripMenuItem.Name = "Item22ToolStripMenuItem"
        Me.Item22ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.Item22ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item22ToolStripMenuItem.Text = "Item22"
        '
        'Item23ToolStripMenuItem
        '
        Me.Item23ToolStripMenuItem.Name = "Item23ToolStripMenuItem"
        Me.Item23ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.Item23ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item23ToolStripMenuItem.Text = "Item23"
        '
        'Item24ToolStripMenuItem
        '
        Me.Item24ToolStripMenuItem.Name = "Item24ToolStripMenuItem"
        Me.Item24ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.Item24ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item24ToolStripMenuItem.Text = "Item24"
        '
        'Item25ToolStripMenuItem
        '
        Me.Item25ToolStripMenuItem.Name = "Item25ToolStripMenuItem"
        Me.Item25ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.Item25ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item25ToolStripMenuItem.Text = "Item25"
        '
        'Item26ToolStripMenuItem
        '
        Me.Item26ToolStripMenuItem.Name = "Item26ToolStripMenuItem"
        Me.Item26ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.Item26ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item26ToolStripMenuItem.Text = "Item26"
        '
        'Item27ToolStripMenuItem
        '
        Me.Item27ToolStripMenuItem.Name = "Item27ToolStripMenuItem"
        Me.Item27ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.Item27ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item27ToolStripMenuItem.Text = "Item27"
        '
        'Item28ToolStripMenuItem
        '
        Me.Item28ToolStripMenuItem.Name = "Item28ToolStripMenuItem"
        Me.Item28ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.Item28ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item28ToolStripMenuItem.Text = "Item28"
        '
        'Item29ToolStripMenuItem
        '
        Me.Item29ToolStripMenuItem.Name = "Item29ToolStripMenuItem"
        Me.Item29ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.Item29ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item29ToolStripMenuItem.Text = "Item29"
        '
        'Item30ToolStripMenuItem
        '
        Me.Item30ToolStripMenuItem.Name = "Item30ToolStripMenuItem"
        Me.Item30ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.Item30ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Item30ToolStripMenuItem.Text = "Item30"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Item31ToolStripMenuItem, Me.Item32ToolStripMenuItem, Me.Item33ToolStripMenuItem, Me.Item34ToolStripMenuItem, Me.Item35ToolStripMenuItem, Me.Item36ToolStripMenuItem, Me.Item37ToolStripMenuItem, Me.Item38ToolStripMenuItem, Me.Item39ToolStripMenuItem, Me.Item40ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripMenuItem1.Text = "7"
        '
        'Item31ToolStripMenuItem
        '
        Me.Item31ToolStripMenuItem.Name = "Item31ToolStripMenuItem"
        Me.Item31ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.Item31ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item31ToolStripMenuItem.Text = "Item31"
        '
        'Item32ToolStripMenuItem
        '
        Me.Item32ToolStripMenuItem.Name = "Item32ToolStripMenuItem"
        Me.Item32ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.Item32ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item32ToolStripMenuItem.Text = "Item32"
        '
        'Item33ToolStripMenuItem
        '
        Me.Item33ToolStripMenuItem.Name = "Item33ToolStripMenuItem"
        Me.Item33ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.Item33ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item33ToolStripMenuItem.Text = "Item33"
        '
        'Item34ToolStripMenuItem
        '
        Me.Item34ToolStripMenuItem.Name = "Item34ToolStripMenuItem"
        Me.Item34ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.Item34ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item34ToolStripMenuItem.Text = "Item34"
        '
        'Item35ToolStripMenuItem
        '
        Me.Item35ToolStripMenuItem.Name = "Item35ToolStripMenuItem"
        Me.Item35ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.Item35ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item35ToolStripMenuItem.Text = "Item35"
        '
        'Item36ToolStripMenuItem
        '
        Me.Item36ToolStripMenuItem.Name = "Item36ToolStripMenuItem"
        Me.Item36ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.Item36ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item36ToolStripMenuItem.Text = "Item36"
        '
        'Item37ToolStripMenuItem
        '
        Me.Item37ToolStripMenuItem.Name = "Item37ToolStripMenuItem"
        Me.Item37ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.Item37ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item37ToolStripMenuItem.Text = "Item37"
        '
        'Item38ToolStripMenuItem
        '
        Me.Item38ToolStripMenuItem.Name = "Item38ToolStripMenuItem"
        Me.Item38ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.Item38ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item38ToolStripMenuItem.Text = "Item38"
        '
        'Item39ToolStripMenuItem
        '
        Me.Item39ToolStripMenuItem.Name = "Item39ToolStripMenuItem"
        Me.Item39ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.Item39ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item39ToolStripMenuItem.Text = "Item39"
        '
        'Item40ToolStripMenuItem
        '
        Me.Item40ToolStripMenuItem.Name = "Item40ToolStripMenuItem"
        Me.Item40ToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F10), System.Windows.Forms.Keys)
        Me.Item40ToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.Item40ToolStripMenuItem.Text = "Item40"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Item1ToolStripMenuItem, Me.Item2ToolStripMenuItem, Me.Item3ToolStripMenuItem, Me.Item4ToolStripMenuItem, Me.Item5ToolStripMenuItem, Me.Item6ToolStripMenuItem, Me.Item7ToolStripMenuItem, Me.Item8ToolStripMenuItem, Me.Item9ToolStripMenuItem, Me.Item10ToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(115, 20)
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        '
        'Item1ToolStripMenuItem
        '
        Me.Item1ToolStripMenuItem.Name = "Item1ToolStripMenuItem"
        Me.Item1ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.Item1ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item1ToolStripMenuItem.Text = "Item1"
        '
        'Item2ToolStripMenuItem
        '
        Me.Item2ToolStripMenuItem.Name = "Item2ToolStripMenuItem"
        Me.Item2ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.Item2ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item2ToolStripMenuItem.Text = "Item2"
        '
        'Item3ToolStripMenuItem
        '
        Me.Item3ToolStripMenuItem.Name = "Item3ToolStripMenuItem"
        Me.Item3ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.Item3ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item3ToolStripMenuItem.Text = "Item3"
        '
        'Item4ToolStripMenuItem
        '
        Me.Item4ToolStripMenuItem.Name = "Item4ToolStripMenuItem"
        Me.Item4ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.Item4ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item4ToolStripMenuItem.Text = "Item4"
        '
        'Item5ToolStripMenuItem
        '
        Me.Item5ToolStripMenuItem.Name = "Item5ToolStripMenuItem"
        Me.Item5ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.Item5ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item5ToolStripMenuItem.Text = "Item5"
        '
        'Item6ToolStripMenuItem
        '
        Me.Item6ToolStripMenuItem.Name = "Item6ToolStripMenuItem"
        Me.Item6ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.Item6ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item6ToolStripMenuItem.Text = "Item6"
        '
        'Item7ToolStripMenuItem
        '
        Me.Item7ToolStripMenuItem.Name = "Item7ToolStripMenuItem"
        Me.Item7ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.Item7ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item7ToolStripMenuItem.Text = "Item7"
        '
        'Item8ToolStripMenuItem
        '
        Me.Item8ToolStripMenuItem.Name = "Item8ToolStripMenuItem"
        Me.Item8ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.Item8ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item8ToolStripMenuItem.Text = "Item8"
        '
        'Item9ToolStripMenuItem
        '
        Me.Item9ToolStripMenuItem.Name = "Item9ToolStripMenuItem"
        Me.Item9ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.Item9ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item9ToolStripMenuItem.Text = "Item9"
        '
        'Item10ToolStripMenuItem
        '
        Me.Item10ToolStripMenuItem.Name = "Item10ToolStripMenuItem"
        Me.Item10ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D0), System.Windows.Forms.Keys)
        Me.Item10ToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.Item10ToolStripMenuItem.Text = "Item10"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(139, 0)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "KlikTray Bar"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item13ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item14ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item15ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item16ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item17ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item18ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item19ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item20ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item21ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item22ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item23ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item24ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item25ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item26ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item27ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item28ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item29ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item31ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item32ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item33ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item34ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item35ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item36ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item37ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item38ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item39ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item40ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Item30ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
