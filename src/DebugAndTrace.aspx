<!DOCTYPE html>
<html lang="en">
<head>
<meta charset="utf-8">
<title>Debugging and Tracing</title>
</head>
<body>
<h1>Debugging and Tracing</h1>
<p>This page is for debugging and tracing: whether the application is compiled for debugging and whether it keeps a trace of its requests.</p>
<p><a href="AppConfigHome.aspx">Back to Application Configuration</a></p>
</body>
</html>
