<html>
<head><meta charset="utf-8"><title>相互メッセージ (stand-in)</title></head>
<body><p>Stand-in page, made for draviTix's tests.</p></body>
</html>
