Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Net.Sockets
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripDropDownButton14 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton35 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtWebS As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents VerizonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HotMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YahooToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComcastToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AOLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlentyOfFishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PandoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsEmail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmbBrowser As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GetFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ContextMenuStrip5 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' While DataSource is set, Rows.Clear throws InvalidOperationException. A bound grid is
    ''' emptied by clearing or replacing its source instead.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

#Region "Declarations"

    'For loading from DB file
    Dim Safefilename As String

    'For BLOB, converting image to binary
    Dim memoryImage As Bitmap
    ''' <summary>
    ''' An image saved to bytes needs an explicit ImageFormat. Image.FromFile keeps its file locked
    ''' until the image is disposed.
    ''' </summary>
    Dim genericImage As Image

    'Number of rows affected by the INSERT query
    Dim intRowsAffected As Integer
    'Sorting the columns
    Private m_SortingColumn As ColumnHeader

    'Object to connect to database
    Dim strConnection As String
    'Grammar objects
    ''' <summary>
    ''' Word collections are indexed from 1, so loops over these run from 1 to Count. The Word
    ''' application behind these objects is a separate process that stays running until Quit is
    ''' called on it.
    ''' </summary>
    Dim objCorrectionsCollection As Microsoft.Office.Interop.Word.SpellingSuggestions
    Dim objSpellCollection As Microsoft.Office.Interop.Word.ProofreadingErrors

    Private SearchValue As String
    Dim myNetworkStream As NetworkStream

    'Delete checkbox variable

    'Declare string reader
    Dim streamToPrint As StringReader

    Dim objConnection As OleDbConnection 'for connection to the db
    Dim objCommand As OleDbCommand
    ''' <summary>
    ''' While a data reader is open, its connection can do nothing else except close. A reader left
    ''' open blocks every other command on the same connection.
    ''' </summary>
    Dim objDataReader As OleDbDataReader

    ''' <summary>
    ''' OLE DB commands take positional "?" placeholders. OleDbParameter objects bind in the order
    ''' they are added, not by name.
    ''' </summary>
    Dim strSQL As String 'for sql Select statement

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. It returns Nothing when there are
    ''' no rows and DBNull.Value when the column is null, and each case needs handling before
    ''' conversion.
    ''' </summary>
    Dim cmdRow As OleDbCommand 'Returns a value from a column
    ''' <summary>
    ''' If this reader shares a connection with objDataReader, the two cannot be open at the same
    ''' time.
    ''' </summary>
    Dim sdrRow As OleDbDataReader 'to retrieve a return value


    ''' <summary>
    ''' Fill opens and then closes a closed connection on its own, and leaves an already open
    ''' connection open. Update throws InvalidOperationException for changed rows when no matching
    ''' Insert, Update or Delete command exists.
    ''' </summary>
    Dim objDataAdapter As OleDbDataAdapter 'for the data adapter

    ''' <summary>
    ''' Filling the same table again appends rows unless that table has a primary key, in which case
    ''' matching rows are refreshed. Reloading without first clearing the table therefore duplicates
    ''' rows.
    ''' </summary>
    Dim objDataSet As DataSet 'for the dataset to hold the table
#End Region
End Class
