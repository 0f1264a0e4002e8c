1;Length;Longitud
2;Mass;Masa
3;Temperature;Temperatura
