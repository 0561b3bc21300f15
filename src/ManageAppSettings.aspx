<!DOCTYPE html>
<html lang="en">
<head>
<meta charset="utf-8">
<title>Application Settings</title>
</head>
<body>
<h1>Application Settings</h1>
<p>This page is for the application settings: the names and values that the application reads from its configuration.</p>
<p><a href="AppConfigHome.aspx">Back to Application Configuration</a></p>
</body>
</html>
