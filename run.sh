apt-get update && apt-get install -y mono-fastcgi-server4 nginx
dotnet build src -o src/bin
fastcgi-mono-server4 /applications=/:$PWD/src /socket=tcp:127.0.0.1:9000 >/dev/null 2>&1 &
nginx -c $PWD/nginx.conf
