#!/bin/sh
# Stand-in for Windows' command processor running Clear.bat (清理垃圾文件). The build puts it beside
# the program off Windows, as Clear.bat and clear.bat. It touches nothing outside the program's
# folder: there it deletes the temporary files (*.tmp) and notes the time in Clear.log.
cd "$(dirname "$0")" || exit 1
rm -f ./*.tmp
date > Clear.log
