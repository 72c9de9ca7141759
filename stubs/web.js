// Stand-in for the wiki's image server and GW2Calc's update server: a small HTTP server on
// 127.0.0.1 that the program reaches as its proxy (http_proxy), answering each GET with the file
// stubs/web/<host>/<path>. An HTTPS address comes as CONNECT; its TLS is ended here with the given
// certificate. Usage: node web.js PORT KEY.pem CERT.pem
const http = require('http');
const tls = require('tls');
const fs = require('fs');
const path = require('path');

const root = path.join(__dirname, 'web');
const [port, key, cert] = process.argv.slice(2);
const tlsOptions = { isServer: true, key: fs.readFileSync(key), cert: fs.readFileSync(cert) };

const server = http.createServer((req, res) => {
  const url = new URL(req.url, `${req.socket.encrypted ? 'https' : 'http'}://${req.headers.host}`);
  const file = path.join(root, url.hostname, decodeURIComponent(url.pathname));
  fs.readFile(file, (err, body) => {
    console.log(`web: ${err ? 404 : 200} ${url}`);
    res.writeHead(err ? 404 : 200, { 'Content-Length': err ? 0 : body.length });
    res.end(err ? undefined : body);
  });
});
server.on('connect', (req, socket) => {
  socket.write('HTTP/1.1 200 Connection established\r\n\r\n');
  server.emit('connection', new tls.TLSSocket(socket, tlsOptions));
});
server.listen(Number(port), '127.0.0.1');
