# SQL Server stand-in, sourced by the start and test commands: builds and starts it in the
# background on the port of src/app.config, with the program's schema and the database file given
# as the argument (made from the schema when it does not exist yet), and waits until it listens.
# Its process id is left in $server.
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/../.." && pwd)
port=$(sed -n 's/.*Data Source=127\.0\.0\.1,\([0-9]*\);.*/\1/p' "$top/src/app.config")
dotnet build "$top/stubs/SqlServer/SqlServer.vbproj" -nologo -v q
mono "$top/stubs/SqlServer/bin/Debug/net48/SqlServer.exe" "$1" "$top/src/bin/Debug/net48/ProjectLibrary.sql" "$port" &
server=$!
until (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
