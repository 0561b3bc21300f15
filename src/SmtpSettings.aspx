<!DOCTYPE html>
<html lang="en">
<head>
<meta charset="utf-8">
<title>Mail Server Settings</title>
</head>
<body>
<h1>Mail Server Settings</h1>
<p>This page is for the mail server settings: the server that the application sends its mail through.</p>
<p><a href="AppConfigHome.aspx">Back to Application Configuration</a></p>
</body>
</html>
