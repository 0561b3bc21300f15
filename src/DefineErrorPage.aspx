<!DOCTYPE html>
<html lang="en">
<head>
<meta charset="utf-8">
<title>Error Page Setup</title>
</head>
<body>
<h1>Error Page Setup</h1>
<p>This page is for setting up the error page: the page that users are shown when the application meets an error.</p>
<p><a href="AppConfigHome.aspx">Back to Application Configuration</a></p>
</body>
</html>
