''' <summary>
''' Shows a help window whose text box is filled on load with usage notes for the serial tool: port
''' setup, frame keyword filtering and highlighting, search highlighting in rotating colors, saving
''' data to a file, receive delay and GB2312 Chinese text.
''' </summary>
Public Class formShuoMing

    ''' <summary>
    ''' Each note ends with two CRLF pairs, so a blank line separates it from the next; the last
    ''' line has no trailing break.
    ''' </summary>
    Private Sub formShuoMing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.AppendText("这里只是简要说明，新增的一些实用功能的使用方法：" & vbCrLf & vbCrLf)
        TextBox1.AppendText("1.和普通串口工具一样，需要设置好COM口，波特率等." & vbCrLf & vbCrLf)
        TextBox1.AppendText("2.过滤帧关键字是过滤的收到的数据的关键字，过滤到一帧中包含该关键字后会整帧显示." & vbCrLf & vbCrLf)
        TextBox1.AppendText("3.过滤的时候可以选择 ‘同步HL’可以实时高亮显示过滤到的帧关键字，不用大家肉眼查找了. " & vbCrLf & vbCrLf)
        TextBox1.AppendText("4.对数据进行查找，在帧过滤关键字文本框中输入要查找的内容，点击‘查找HighLight’，会用不同的颜色高亮要查找的文本，这个目前同时支持7中颜色，循环显示." & vbCrLf & vbCrLf)
        TextBox1.AppendText("5.对数据实时保存，需要设置保存路径，再点击‘保存数据’，按钮变亮，会保存收到和发送的数据到文本文件." & vbCrLf & vbCrLf)
        TextBox1.AppendText("6.'高级' 按钮可以设置串口接收数据的延时时间，可以根据自己的需要进行设置." & vbCrLf & vbCrLf)
        TextBox1.AppendText("7.支持单片机串口发送的中文字符串接收和自身汉字字符串发送，编码规则：GB2312.全部使用均简单明了，自己熟悉一次就清楚了." & vbCrLf & vbCrLf)
        TextBox1.AppendText("8.更新说明:V1.7版本支持串口中文字符接收,串口助手还可以发送中文字符,汉字编码标准:GB2312" & vbCrLf & vbCrLf)
        TextBox1.AppendText("自己调试使用近一年了，在此基础上也做了不少调试工具，都在用，现在分离出来这块儿整理成了一个小软件，希望对打大家有所帮助" & vbCrLf & vbCrLf)
        TextBox1.AppendText("小明哥  2014/02/21  小明工具网址 http://serialtools.example/")
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
