@echo off
rem 清理垃圾文件: deletes the current user's temporary files.
del /f /s /q "%TEMP%\*.*"
