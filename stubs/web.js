// Stand-in for the wiki's image server and GW2Calc's update server: a small HTTP server on
// 127.0.0.1 that the program reaches as its proxy (http_proxy), answering each GET with the file
// stubs/web/<host>/<path>. Usage: node web.js PORT
const http = require('http');
const fs = require('fs');
const path = require('path');

const root = path.join(__dirname, 'web');

http.createServer((req, res) => {
  const url = new URL(req.url, `http://${req.headers.host}`);
  const file = path.join(root, url.hostname, decodeURIComponent(url.pathname));
  fs.readFile(file, (err, body) => {
    console.log(`web: ${err ? 404 : 200} ${url}`);
    res.writeHead(err ? 404 : 200, { 'Content-Length': err ? 0 : body.length });
    res.end(err ? undefined : body);
  });
}).listen(Number(process.argv[2]), '127.0.0.1');
