-- First data: one user with rights on every screen, and payment condition 1 = cash.

INSERT INTO USUARIO VALUES ('admin', 'Administrador', PWDENCRYPT('admin'))
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmSocioNegocio', 'Maestro de Socios', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmPedidos', 'Pedido de Cliente', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmVentasC', 'Venta Directa', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmVentasFactura', 'Factura de Ventas', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmcompras', 'Factura de Proveedor', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmDashboard', 'Dashboard', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmpagosEfectuado', 'Pagos Efectuados', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'FrmRecibos', 'Pagos Recibidos', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmArticulos', 'Maestro de Articulos', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmEnt_Articulos', 'Entrada de Articulos', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmAdmin', 'Administración', 'Y', 'Y', 'Y')
GO

INSERT INTO PERMISOS VALUES ('admin', 'frmListaReport', 'Reportes', 'Y', 'Y', 'Y')
GO

INSERT INTO CONDICIONES_PAGO VALUES ('CONTADO', 1)
GO
